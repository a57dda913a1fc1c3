Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Public Class SI_DBEntities
    Inherits ObjectContext

#Region "Constructors"

    Public Sub New()
        MyBase.New("name=SI_DBEntities", "SI_DBEntities")
        Me.ContextOptions.LazyLoadingEnabled = true
    End Sub

    Public Sub New(ByVal connectionString As String)
        MyBase.New(connectionString, "SI_DBEntities")
        Me.ContextOptions.LazyLoadingEnabled = true
    End Sub

    Public Sub New(ByVal connection As EntityClient.EntityConnection)
        MyBase.New(connection, "SI_DBEntities")
        Me.ContextOptions.LazyLoadingEnabled = true
    End Sub

#End Region
    Private _BillInfoes As ObjectSet(Of BillInfo)
    Private _Customers As ObjectSet(Of Customer)
    Private _InventoryCategories As ObjectSet(Of InventoryCategory)
    Private _OrderInfoes As ObjectSet(Of OrderInfo)
    Private _Products As ObjectSet(Of Product)
    Private _Registrations As ObjectSet(Of Registration)
    Private _Stocks As ObjectSet(Of Stock)
    Private _sysdiagrams As ObjectSet(Of sysdiagram)
    Private _Users As ObjectSet(Of User)
    Private _Vendors As ObjectSet(Of Vendor)

#Region "ObjectSet Properties"

    Public ReadOnly Property BillInfoes() As ObjectSet(Of BillInfo)
        Get
            If (Me._BillInfoes Is Nothing) Then
                Me._BillInfoes = MyBase.CreateObjectSet(Of BillInfo)("BillInfoes")
            End If
            Return Me._BillInfoes
        End Get
    End Property

    Public ReadOnly Property Customers() As ObjectSet(Of Customer)
        Get
            If (Me._Customers Is Nothing) Then
                Me._Customers = MyBase.CreateObjectSet(Of Customer)("Customers")
            End If
            Return Me._Customers
        End Get
    End Property

    Public ReadOnly Property InventoryCategories() As ObjectSet(Of InventoryCategory)
        Get
            If (Me._InventoryCategories Is Nothing) Then
                Me._InventoryCategories = MyBase.CreateObjectSet(Of InventoryCategory)("InventoryCategories")
            End If
            Return Me._InventoryCategories
        End Get
    End Property

    Public ReadOnly Property OrderInfoes() As ObjectSet(Of OrderInfo)
        Get
            If (Me._OrderInfoes Is Nothing) Then
                Me._OrderInfoes = MyBase.CreateObjectSet(Of OrderInfo)("OrderInfoes")
            End If
            Return Me._OrderInfoes
        End Get
    End Property

    Public ReadOnly Property Products() As ObjectSet(Of Product)
        Get
            If (Me._Products Is Nothing) Then
                Me._Products = MyBase.CreateObjectSet(Of Product)("Products")
            End If
            Return Me._Products
        End Get
    End Property

    Public ReadOnly Property Registrations() As ObjectSet(Of Registration)
        Get
            If (Me._Registrations Is Nothing) Then
                Me._Registrations = MyBase.CreateObjectSet(Of Registration)("Registrations")
            End If
            Return Me._Registrations
        End Get
    End Property

    Public ReadOnly Property Stocks() As ObjectSet(Of Stock)
        Get
            If (Me._Stocks Is Nothing) Then
                Me._Stocks = MyBase.CreateObjectSet(Of Stock)("Stocks")
            End If
            Return Me._Stocks
        End Get
    End Property

    Public ReadOnly Property sysdiagrams() As ObjectSet(Of sysdiagram)
        Get
            If (Me._sysdiagrams Is Nothing) Then
                Me._sysdiagrams = MyBase.CreateObjectSet(Of sysdiagram)("sysdiagrams")
            End If
            Return Me._sysdiagrams
        End Get
    End Property

    Public ReadOnly Property Users() As ObjectSet(Of User)
        Get
            If (Me._Users Is Nothing) Then
                Me._Users = MyBase.CreateObjectSet(Of User)("Users")
            End If
            Return Me._Users
        End Get
    End Property

    Public ReadOnly Property Vendors() As ObjectSet(Of Vendor)
        Get
            If (Me._Vendors Is Nothing) Then
                Me._Vendors = MyBase.CreateObjectSet(Of Vendor)("Vendors")
            End If
            Return Me._Vendors
        End Get
    End Property

#End Region

#Region "AddTo Methods"

    ''' <summary>
    ''' Deprecated Method for adding a new object to the BillInfoes EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToBillInfoes(ByVal billInfo As BillInfo)
        MyBase.AddObject("BillInfoes", billInfo)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the Customers EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToCustomers(ByVal customer As Customer)
        MyBase.AddObject("Customers", customer)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the InventoryCategories EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToInventoryCategories(ByVal inventoryCategory As InventoryCategory)
        MyBase.AddObject("InventoryCategories", inventoryCategory)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the OrderInfoes EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToOrderInfoes(ByVal orderInfo As OrderInfo)
        MyBase.AddObject("OrderInfoes", orderInfo)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the Products EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToProducts(ByVal product As Product)
        MyBase.AddObject("Products", product)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the Registrations EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToRegistrations(ByVal registration As Registration)
        MyBase.AddObject("Registrations", registration)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the Stocks EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToStocks(ByVal stock As Stock)
        MyBase.AddObject("Stocks", stock)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the sysdiagrams EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddTosysdiagrams(ByVal sysdiagram As sysdiagram)
        MyBase.AddObject("sysdiagrams", sysdiagram)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the Users EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToUsers(ByVal user As User)
        MyBase.AddObject("Users", user)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the Vendors EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToVendors(ByVal vendor As Vendor)
        MyBase.AddObject("Vendors", vendor)
    End Sub

#End Region

End Class

#Region "Entities"

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SI_DBModel", Name:="BillInfo")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Public Class BillInfo
    Inherits EntityObject
#Region "Factory Method"

    ''' <summary>
    ''' Create a new BillInfo object.
    ''' </summary>
    ''' <param name="invoiceNo">Initial value of the InvoiceNo property.</param>
    Public Shared Function CreateBillInfo(ByVal invoiceNo As String) As BillInfo
        Dim billInfo As New BillInfo()
        billInfo.InvoiceNo = invoiceNo
        Return billInfo
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property InvoiceNo() As String
        Get
            Return _InvoiceNo
        End Get
        Set(ByVal value As String)
            If (_InvoiceNo <> value) Then
                ReportPropertyChanging("InvoiceNo")
                _InvoiceNo = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("InvoiceNo")
            End If
        End Set
    End Property
    Private _InvoiceNo As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property BillingDate() As String
        Get
            Return _BillingDate
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("BillingDate")
            _BillingDate = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("BillingDate")
        End Set
    End Property
    Private _BillingDate As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property CustomerNo() As String
        Get
            Return _CustomerNo
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("CustomerNo")
            _CustomerNo = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CustomerNo")
        End Set
    End Property
    Private _CustomerNo As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property CustomerName() As String
        Get
            Return _CustomerName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("CustomerName")
            _CustomerName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CustomerName")
        End Set
    End Property
    Private _CustomerName As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property subTotal() As Global.System.Nullable(Of Integer)
        Get
            Return _subTotal
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("subTotal")
            _subTotal = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("subTotal")
        End Set
    End Property
    Private _subTotal As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property TaxPercentage() As Global.System.Nullable(Of Double)
        Get
            Return _TaxPercentage
        End Get
        Set(ByVal value As Global.System.Nullable(Of Double))
            ReportPropertyChanging("TaxPercentage")
            _TaxPercentage = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TaxPercentage")
        End Set
    End Property
    Private _TaxPercentage As Global.System.Nullable(Of Double)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property TaxAmount() As Global.System.Nullable(Of Integer)
        Get
            Return _TaxAmount
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("TaxAmount")
            _TaxAmount = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TaxAmount")
        End Set
    End Property
    Private _TaxAmount As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property GrandTotal() As Global.System.Nullable(Of Integer)
        Get
            Return _GrandTotal
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("GrandTotal")
            _GrandTotal = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("GrandTotal")
        End Set
    End Property
    Private _GrandTotal As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property TotalPayment() As Global.System.Nullable(Of Integer)
        Get
            Return _TotalPayment
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("TotalPayment")
            _TotalPayment = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TotalPayment")
        End Set
    End Property
    Private _TotalPayment As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property PaymentDue() As Global.System.Nullable(Of Integer)
        Get
            Return _PaymentDue
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("PaymentDue")
            _PaymentDue = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PaymentDue")
        End Set
    End Property
    Private _PaymentDue As Global.System.Nullable(Of Integer)

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("SI_DBModel", "FK_BillInfo_Customer", "Customer")> _
    Public Property Customer() As Customer
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Customer)("SI_DBModel.FK_BillInfo_Customer", "Customer").Value
        End Get
        Set(ByVal value As Customer)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Customer)("SI_DBModel.FK_BillInfo_Customer", "Customer").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property CustomerReference() As EntityReference(Of Customer)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Customer)("SI_DBModel.FK_BillInfo_Customer", "Customer")
        End Get
        Set(ByVal value As EntityReference(Of Customer))
            If Not (value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Customer)("SI_DBModel.FK_BillInfo_Customer", "Customer", value)
            End If
        End Set
    End Property

#End Region
End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SI_DBModel", Name:="Customer")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Public Class Customer
    Inherits EntityObject
#Region "Factory Method"

    ''' <summary>
    ''' Create a new Customer object.
    ''' </summary>
    ''' <param name="customerNo">Initial value of the CustomerNo property.</param>
    Public Shared Function CreateCustomer(ByVal customerNo As String) As Customer
        Dim customer As New Customer()
        customer.CustomerNo = customerNo
        Return customer
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property B_Name() As String
        Get
            Return _B_Name
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("B_Name")
            _B_Name = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("B_Name")
        End Set
    End Property
    Private _B_Name As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property B_Address() As String
        Get
            Return _B_Address
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("B_Address")
            _B_Address = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("B_Address")
        End Set
    End Property
    Private _B_Address As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property B_Landmark() As String
        Get
            Return _B_Landmark
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("B_Landmark")
            _B_Landmark = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("B_Landmark")
        End Set
    End Property
    Private _B_Landmark As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property B_city() As String
        Get
            Return _B_city
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("B_city")
            _B_city = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("B_city")
        End Set
    End Property
    Private _B_city As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property B_state() As String
        Get
            Return _B_state
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("B_state")
            _B_state = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("B_state")
        End Set
    End Property
    Private _B_state As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property B_zipcode() As String
        Get
            Return _B_zipcode
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("B_zipcode")
            _B_zipcode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("B_zipcode")
        End Set
    End Property
    Private _B_zipcode As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property S_Name() As String
        Get
            Return _S_Name
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("S_Name")
            _S_Name = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("S_Name")
        End Set
    End Property
    Private _S_Name As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property S_address() As String
        Get
            Return _S_address
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("S_address")
            _S_address = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("S_address")
        End Set
    End Property
    Private _S_address As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property S_landmark() As String
        Get
            Return _S_landmark
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("S_landmark")
            _S_landmark = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("S_landmark")
        End Set
    End Property
    Private _S_landmark As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property S_city() As String
        Get
            Return _S_city
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("S_city")
            _S_city = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("S_city")
        End Set
    End Property
    Private _S_city As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property S_state() As String
        Get
            Return _S_state
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("S_state")
            _S_state = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("S_state")
        End Set
    End Property
    Private _S_state As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property S_zipcode() As String
        Get
            Return _S_zipcode
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("S_zipcode")
            _S_zipcode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("S_zipcode")
        End Set
    End Property
    Private _S_zipcode As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property CustomerNo() As String
        Get
            Return _CustomerNo
        End Get
        Set(ByVal value As String)
            If (_CustomerNo <> value) Then
                ReportPropertyChanging("CustomerNo")
                _CustomerNo = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("CustomerNo")
            End If
        End Set
    End Property
    Private _CustomerNo As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Phone() As String
        Get
            Return _Phone
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Phone")
            _Phone = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Phone")
        End Set
    End Property
    Private _Phone As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Email() As String
        Get
            Return _Email
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Email")
            _Email = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Email")
        End Set
    End Property
    Private _Email As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property MobileNo() As String
        Get
            Return _MobileNo
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("MobileNo")
            _MobileNo = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("MobileNo")
        End Set
    End Property
    Private _MobileNo As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property FaxNo() As String
        Get
            Return _FaxNo
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("FaxNo")
            _FaxNo = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FaxNo")
        End Set
    End Property
    Private _FaxNo As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Notes() As String
        Get
            Return _Notes
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Notes")
            _Notes = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Notes")
        End Set
    End Property
    Private _Notes As String

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("SI_DBModel", "FK_BillInfo_Customer", "BillInfo")> _
    Public Property BillInfoes() As EntityCollection(Of BillInfo)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of BillInfo)("SI_DBModel.FK_BillInfo_Customer", "BillInfo")
        End Get
        Set(ByVal value As EntityCollection(Of BillInfo))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of BillInfo)("SI_DBModel.FK_BillInfo_Customer", "BillInfo", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("SI_DBModel", "FK_OrderInfo_Customer", "OrderInfo")> _
    Public Property OrderInfoes() As EntityCollection(Of OrderInfo)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of OrderInfo)("SI_DBModel.FK_OrderInfo_Customer", "OrderInfo")
        End Get
        Set(ByVal value As EntityCollection(Of OrderInfo))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of OrderInfo)("SI_DBModel.FK_OrderInfo_Customer", "OrderInfo", value)
            End If
        End Set
    End Property

#End Region
End Class

#End Region
