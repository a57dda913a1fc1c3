Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Assembly: EdmSchemaAttribute()>
#Region "EDM Relationship Metadata"

<Assembly: EdmRelationshipAttribute("SI_DBModel", "FK_BillInfo_Customer", "Customer", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(Customer), "BillInfo", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(BillInfo), True)>
<Assembly: EdmRelationshipAttribute("SI_DBModel", "FK_OrderInfo_Customer", "Customer", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(Customer), "OrderInfo", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(OrderInfo), True)>

#End Region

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

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SI_DBModel", Name:="InventoryCategory")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Public Class InventoryCategory
    Inherits EntityObject
#Region "Factory Method"

    ''' <summary>
    ''' Create a new InventoryCategory object.
    ''' </summary>
    ''' <param name="categoryID">Initial value of the CategoryID property.</param>
    Public Shared Function CreateInventoryCategory(ByVal categoryID As String) As InventoryCategory
        Dim inventoryCategory As New InventoryCategory()
        inventoryCategory.CategoryID = categoryID
        Return inventoryCategory
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property CategoryID() As String
        Get
            Return _CategoryID
        End Get
        Set(ByVal value As String)
            If (_CategoryID <> value) Then
                ReportPropertyChanging("CategoryID")
                _CategoryID = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("CategoryID")
            End If
        End Set
    End Property
    Private _CategoryID As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property CategoryName() As String
        Get
            Return _CategoryName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("CategoryName")
            _CategoryName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CategoryName")
        End Set
    End Property
    Private _CategoryName As String

#End Region
End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SI_DBModel", Name:="OrderInfo")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Public Class OrderInfo
    Inherits EntityObject
#Region "Factory Method"

    ''' <summary>
    ''' Create a new OrderInfo object.
    ''' </summary>
    ''' <param name="orderNo">Initial value of the OrderNo property.</param>
    Public Shared Function CreateOrderInfo(ByVal orderNo As String) As OrderInfo
        Dim orderInfo As New OrderInfo()
        orderInfo.OrderNo = orderNo
        Return orderInfo
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property OrderNo() As String
        Get
            Return _OrderNo
        End Get
        Set(ByVal value As String)
            If (_OrderNo <> value) Then
                ReportPropertyChanging("OrderNo")
                _OrderNo = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("OrderNo")
            End If
        End Set
    End Property
    Private _OrderNo As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property OrderDate() As String
        Get
            Return _OrderDate
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("OrderDate")
            _OrderDate = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("OrderDate")
        End Set
    End Property
    Private _OrderDate As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property OrderStatus() As String
        Get
            Return _OrderStatus
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("OrderStatus")
            _OrderStatus = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("OrderStatus")
        End Set
    End Property
    Private _OrderStatus As String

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
    Public Property SubTotal() As Global.System.Nullable(Of Integer)
        Get
            Return _SubTotal
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("SubTotal")
            _SubTotal = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SubTotal")
        End Set
    End Property
    Private _SubTotal As Global.System.Nullable(Of Integer)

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
    Public Property TotalAmount() As Global.System.Nullable(Of Integer)
        Get
            Return _TotalAmount
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("TotalAmount")
            _TotalAmount = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TotalAmount")
        End Set
    End Property
    Private _TotalAmount As Global.System.Nullable(Of Integer)

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("SI_DBModel", "FK_OrderInfo_Customer", "Customer")> _
    Public Property Customer() As Customer
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Customer)("SI_DBModel.FK_OrderInfo_Customer", "Customer").Value
        End Get
        Set(ByVal value As Customer)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Customer)("SI_DBModel.FK_OrderInfo_Customer", "Customer").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property CustomerReference() As EntityReference(Of Customer)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Customer)("SI_DBModel.FK_OrderInfo_Customer", "Customer")
        End Get
        Set(ByVal value As EntityReference(Of Customer))
            If Not (value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Customer)("SI_DBModel.FK_OrderInfo_Customer", "Customer", value)
            End If
        End Set
    End Property

#End Region
End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SI_DBModel", Name:="Product")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Public Class Product
    Inherits EntityObject
#Region "Factory Method"

    ''' <summary>
    ''' Create a new Product object.
    ''' </summary>
    ''' <param name="productCode">Initial value of the ProductCode property.</param>
    Public Shared Function CreateProduct(ByVal productCode As String) As Product
        Dim product As New Product()
        product.ProductCode = productCode
        Return product
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property ProductCode() As String
        Get
            Return _ProductCode
        End Get
        Set(ByVal value As String)
            If (_ProductCode <> value) Then
                ReportPropertyChanging("ProductCode")
                _ProductCode = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("ProductCode")
            End If
        End Set
    End Property
    Private _ProductCode As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property ProductName() As String
        Get
            Return _ProductName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProductName")
            _ProductName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProductName")
        End Set
    End Property
    Private _ProductName As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Category() As String
        Get
            Return _Category
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Category")
            _Category = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Category")
        End Set
    End Property
    Private _Category As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Weight() As String
        Get
            Return _Weight
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Weight")
            _Weight = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Weight")
        End Set
    End Property
    Private _Weight As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Price() As Global.System.Nullable(Of Double)
        Get
            Return _Price
        End Get
        Set(ByVal value As Global.System.Nullable(Of Double))
            ReportPropertyChanging("Price")
            _Price = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Price")
        End Set
    End Property
    Private _Price As Global.System.Nullable(Of Double)

#End Region
End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SI_DBModel", Name:="Registration")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Public Class Registration
    Inherits EntityObject
#Region "Factory Method"

    ''' <summary>
    ''' Create a new Registration object.
    ''' </summary>
    ''' <param name="username">Initial value of the Username property.</param>
    Public Shared Function CreateRegistration(ByVal username As String) As Registration
        Dim registration As New Registration()
        registration.Username = username
        Return registration
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property Username() As String
        Get
            Return _Username
        End Get
        Set(ByVal value As String)
            If (_Username <> value) Then
                ReportPropertyChanging("Username")
                _Username = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("Username")
            End If
        End Set
    End Property
    Private _Username As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property User_Password() As String
        Get
            Return _User_Password
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("User_Password")
            _User_Password = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("User_Password")
        End Set
    End Property
    Private _User_Password As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Name")
            _Name = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property ContactNo() As String
        Get
            Return _ContactNo
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ContactNo")
            _ContactNo = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ContactNo")
        End Set
    End Property
    Private _ContactNo As String

#End Region
End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SI_DBModel", Name:="Stock")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Public Class Stock
    Inherits EntityObject
#Region "Factory Method"

    ''' <summary>
    ''' Create a new Stock object.
    ''' </summary>
    ''' <param name="stockID">Initial value of the StockID property.</param>
    Public Shared Function CreateStock(ByVal stockID As String) As Stock
        Dim stock As New Stock()
        stock.StockID = stockID
        Return stock
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property StockID() As String
        Get
            Return _StockID
        End Get
        Set(ByVal value As String)
            If (_StockID <> value) Then
                ReportPropertyChanging("StockID")
                _StockID = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("StockID")
            End If
        End Set
    End Property
    Private _StockID As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property ProductCode() As String
        Get
            Return _ProductCode
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProductCode")
            _ProductCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProductCode")
        End Set
    End Property
    Private _ProductCode As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property ProductName() As String
        Get
            Return _ProductName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProductName")
            _ProductName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProductName")
        End Set
    End Property
    Private _ProductName As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Category() As String
        Get
            Return _Category
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Category")
            _Category = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Category")
        End Set
    End Property
    Private _Category As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Weight() As String
        Get
            Return _Weight
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Weight")
            _Weight = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Weight")
        End Set
    End Property
    Private _Weight As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property StockDate() As String
        Get
            Return _StockDate
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("StockDate")
            _StockDate = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("StockDate")
        End Set
    End Property
    Private _StockDate As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Cartons() As Global.System.Nullable(Of Integer)
        Get
            Return _Cartons
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("Cartons")
            _Cartons = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Cartons")
        End Set
    End Property
    Private _Cartons As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Packets() As Global.System.Nullable(Of Integer)
        Get
            Return _Packets
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("Packets")
            _Packets = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Packets")
        End Set
    End Property
    Private _Packets As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property TotalPackets() As Global.System.Nullable(Of Integer)
        Get
            Return _TotalPackets
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("TotalPackets")
            _TotalPackets = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TotalPackets")
        End Set
    End Property
    Private _TotalPackets As Global.System.Nullable(Of Integer)

#End Region
End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SI_DBModel", Name:="sysdiagram")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Public Class sysdiagram
    Inherits EntityObject
#Region "Factory Method"

    ''' <summary>
    ''' Create a new sysdiagram object.
    ''' </summary>
    ''' <param name="name">Initial value of the name property.</param>
    ''' <param name="principal_id">Initial value of the principal_id property.</param>
    ''' <param name="diagram_id">Initial value of the diagram_id property.</param>
    Public Shared Function Createsysdiagram(ByVal name As String, ByVal principal_id As Global.System.Int32, ByVal diagram_id As Global.System.Int32) As sysdiagram
        Dim sysdiagram As New sysdiagram()
        sysdiagram.name = name
        sysdiagram.principal_id = principal_id
        sysdiagram.diagram_id = diagram_id
        Return sysdiagram
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property name() As String
        Get
            Return _name
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("name")
            _name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("name")
        End Set
    End Property
    Private _name As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property principal_id() As Global.System.Int32
        Get
            Return _principal_id
        End Get
        Set(ByVal value As Global.System.Int32)
            ReportPropertyChanging("principal_id")
            _principal_id = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("principal_id")
        End Set
    End Property
    Private _principal_id As Global.System.Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property diagram_id() As Global.System.Int32
        Get
            Return _diagram_id
        End Get
        Set(ByVal value As Global.System.Int32)
            If (_diagram_id <> value) Then
                ReportPropertyChanging("diagram_id")
                _diagram_id = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("diagram_id")
            End If
        End Set
    End Property
    Private _diagram_id As Global.System.Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property version() As Global.System.Nullable(Of Integer)
        Get
            Return _version
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("version")
            _version = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("version")
        End Set
    End Property
    Private _version As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property definition() As Byte()
        Get
            Return StructuralObject.GetValidValue(_definition)
        End Get
        Set(ByVal value As Byte())
            ReportPropertyChanging("definition")
            _definition = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("definition")
        End Set
    End Property
    Private _definition As Byte()

#End Region
End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SI_DBModel", Name:="User")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Public Class User
    Inherits EntityObject
#Region "Factory Method"

    ''' <summary>
    ''' Create a new User object.
    ''' </summary>
    ''' <param name="userName">Initial value of the UserName property.</param>
    Public Shared Function CreateUser(ByVal userName As String) As User
        Dim user As New User()
        user.UserName = userName
        Return user
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property UserName() As String
        Get
            Return _UserName
        End Get
        Set(ByVal value As String)
            If (_UserName <> value) Then
                ReportPropertyChanging("UserName")
                _UserName = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("UserName")
            End If
        End Set
    End Property
    Private _UserName As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property User_Password() As String
        Get
            Return _User_Password
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("User_Password")
            _User_Password = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("User_Password")
        End Set
    End Property
    Private _User_Password As String

#End Region
End Class

#End Region
