''' <summary>
''' One vendor (or one purchase order and its vendor) in the 1099 / purchase order grid. The grid
''' binds VendorName, PrimaryContact and EmailAddresses by name. String fields stay Nothing until
''' assigned.
''' </summary>
Public Class c1099Recipient

    Private _addressBlock As String
    Private _emailAddresses As String
    Private _primaryContact As String
    ''' <summary>
    ''' Both Integer IDs default to 0 rather than Nothing, so an ID that was never assigned reads as
    ''' 0. For example, PurchaseOrderID reads as 0 on a vendor-only row.
    ''' </summary>
    Private _purchaseOrderID As Integer
    Private _purchaseOrderNumber As String
    Private _vendorID As Integer
    Private _vendorName As String

    ''' <summary>
    ''' Each property stores and returns its value unchanged, with no trimming or validation. The
    ''' class raises no change notification, so a bound grid does not pick up later assignments by
    ''' itself.
    ''' </summary>
    Public Property AddressBlock() As String
        Get
            Return _addressBlock
        End Get
        Set(ByVal Value As String)
            _addressBlock = Value
        End Set
    End Property

    Public Property EmailAddresses() As String
        Get
            Return _emailAddresses
        End Get
        Set(ByVal Value As String)
            ' The value is kept as one String exactly as assigned, so several addresses stay in
            ' whatever joined form the caller gave.
            _emailAddresses = Value
        End Set
    End Property

    Public Property PrimaryContact() As String
        Get
            Return _primaryContact
        End Get
        Set(ByVal Value As String)
            _primaryContact = Value
        End Set
    End Property

    Public Property PurchaseOrderID() As Integer
        Get
            Return _purchaseOrderID
        End Get
        Set(ByVal Value As Integer)
            _purchaseOrderID = Value
        End Set
    End Property

    Public Property PurchaseOrderNumber() As String
        Get
            Return _purchaseOrderNumber
        End Get
        Set(ByVal Value As String)
            ' PurchaseOrderNumber is separate from PurchaseOrderID, so setting one never updates
            ' the other.
            _purchaseOrderNumber = Value
        End Set
    End Property

    Public Property VendorID() As Integer
        Get
            Return _vendorID
        End Get
        Set(ByVal Value As Integer)
            _vendorID = Value
        End Set
    End Property

    Public Property VendorName() As String
        Get
            Return _vendorName
        End Get
        Set(ByVal Value As String)
            _vendorName = Value
        End Set
    End Property

End Class
