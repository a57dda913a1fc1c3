Option Strict On
Option Explicit On

Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization


<EdmEntityTypeAttribute(NamespaceName:="SI_DBModel", Name:="Vendor")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Public Class Vendor
    Inherits EntityObject

    Public Shared Function CreateVendor(vendorID As String) As Vendor
        Dim Vendor As New Vendor()
        Vendor.VendorID = vendorID

        Return Vendor
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property VendorID() As String
        Get
            Return Me._VendorID
        End Get
        Set(value As String)
            If (Me._VendorID <> value) Then
                Me.ReportPropertyChanging("VendorID")
                Me._VendorID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("VendorID")
            End If
        End Set
    End Property
    Private _VendorID As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Name")
            Me._Name = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Address() As String
        Get
            Return Me._Address
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Address")
            Me._Address = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Address")
        End Set
    End Property
    Private _Address As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Landmark() As String
        Get
            Return Me._Landmark
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Landmark")
            Me._Landmark = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Landmark")
        End Set
    End Property
    Private _Landmark As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property City() As String
        Get
            Return Me._City
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("City")
            Me._City = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("City")
        End Set
    End Property
    Private _City As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property State() As String
        Get
            Return Me._State
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("State")
            Me._State = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("State")
        End Set
    End Property
    Private _State As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property ZipCode() As String
        Get
            Return Me._ZipCode
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("ZipCode")
            Me._ZipCode = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ZipCode")
        End Set
    End Property
    Private _ZipCode As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Phone() As String
        Get
            Return Me._Phone
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Phone")
            Me._Phone = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Phone")
        End Set
    End Property
    Private _Phone As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Email() As String
        Get
            Return Me._Email
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Email")
            Me._Email = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Email")
        End Set
    End Property
    Private _Email As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property MobileNo() As String
        Get
            Return Me._MobileNo
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("MobileNo")
            Me._MobileNo = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("MobileNo")
        End Set
    End Property
    Private _MobileNo As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property FaxNo() As String
        Get
            Return Me._FaxNo
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("FaxNo")
            Me._FaxNo = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("FaxNo")
        End Set
    End Property
    Private _FaxNo As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Notes() As String
        Get
            Return Me._Notes
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Notes")
            Me._Notes = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Notes")
        End Set
    End Property
    Private _Notes As String

End Class
