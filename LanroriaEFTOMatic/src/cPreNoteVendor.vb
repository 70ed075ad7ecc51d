' Carries one vendor's banking, contact and address details and turns the address parts into an
' HTML fragment. FullAddress converts line breaks in the free-form block to <BR> tags and makes
' sure the block ends with a break. It then adds a city, state and ZIP line, in which the city is
' optional.
Imports System.Text

Public Class cPreNoteVendor

    Public Property AccountNumber() As String
        Get  ' Get the field value.
            Return _accountNumber
        End Get
        Set(ByVal Value As String)
            _accountNumber = Value
        End Set
    End Property

    Public Property AccountType() As String
        Get  ' Get the field value.
            Return _accountType
        End Get
        Set(ByVal Value As String)
            _accountType = Value
        End Set
    End Property

    Public Property AddressBlock() As String
        Get  ' Get the field value.
            Return _addressBlock
        End Get
        Set(ByVal Value As String)
            _addressBlock = Value
        End Set
    End Property

    Public Property AddressCity() As String
        Get  ' Get the field value.
            Return _addressCity
        End Get
        Set(ByVal Value As String)
            _addressCity = Value
        End Set
    End Property

    Public Property AddressState() As String
        Get  ' Get the field value.
            Return _addressState
        End Get
        Set(ByVal Value As String)
            _addressState = Value
        End Set
    End Property

    Public Property AddressZIP() As String
        Get  ' Get the field value.
            Return _addressZIP
        End Get
        Set(ByVal Value As String)
            _addressZIP = Value
        End Set
    End Property

    Public Property BankID() As Integer
        Get  ' Get the field value.
            Return _bankID
        End Get
        Set(ByVal Value As Integer)
            _bankID = Value
        End Set
    End Property

    Public Property BankName() As String
        Get  ' Get the field value.
            Return _bankName
        End Get
        Set(ByVal Value As String)
            _bankName = Value
        End Set
    End Property

    Public Property ContactEmail() As String
        Get  ' Get the field value.
            Return _contactEmail
        End Get
        Set(ByVal Value As String)
            _contactEmail = Value
        End Set
    End Property

    Public Property ContactName() As String
        Get  ' Get the field value.
            Return _contactName
        End Get
        Set(ByVal Value As String)
            _contactName = Value
        End Set
    End Property

    Public Property RoutingNumber() As String
        Get  ' Get the field value.
            Return _routingNumber
        End Get
        Set(ByVal Value As String)
            _routingNumber = Value
        End Set
    End Property

    Public Property VendorID() As Integer
        Get  ' Get the field value.
            Return _vendorID
        End Get
        Set(ByVal Value As Integer)
            _vendorID = Value
        End Set
    End Property

    Public Property VendorCode() As String
        Get  ' Get the field value.
            Return _vendorCode
        End Get
        Set(ByVal Value As String)
            _vendorCode = Value
        End Set
    End Property

    Public Property VendorName() As String
        Get  ' Get the field value.
            Return _vendorName
        End Get
        Set(ByVal Value As String)
            _vendorName = Value
        End Set
    End Property

    Public ReadOnly Property FullAddress() As String
        Get
            ' Built fresh on each read from the current property values; nothing is cached between
            ' reads.
            Dim sb As New StringBuilder

            ' replace original line breaks with the HTML version, then make sure it ends with one
            sb.Append(Replace(AddressBlock, vbNewLine, "<BR>"))
            ' The ending check trims and upper-cases, so a block that already ends in a newline or
            ' in "<br>" gets no second break, and an empty block adds nothing.
            If sb.ToString.Trim.Length > 0 AndAlso Right(sb.ToString.Trim, 4).ToUpper <> "<BR>" Then sb.Append("<BR>")

            ' With a city, the line reads city, comma, state, two spaces, ZIP. Without a city, a
            ' state or ZIP alone still produces a line with no comma. With all three blank, no
            ' line is added.
            If AddressCity.Trim.Length > 0 Then
                sb.Append(AddressCity.Trim + ", " + AddressState.Trim + "  " + AddressZIP.Trim + "<BR>")
            ElseIf AddressState.Trim.Length > 0 OrElse AddressZIP.Trim.Length > 0 Then
                sb.Append(AddressState.Trim + "  " + AddressZIP.Trim + "<BR>")
            End If

            ' Example: block "A" + newline + "B", city "C", state "S" and ZIP "Z" give
            ' "A<BR>B<BR>C, S  Z<BR>". An empty block with only state "S" gives "S  <BR>".
            Return sb.ToString
        End Get
    End Property


    ''' <summary>
    ''' Integer fields start at 0 and string fields at Nothing. FullAddress trims city, state and
    ''' ZIP, so those three must be set, even to an empty string, before it is read.
    ''' </summary>
    Private _vendorID As Integer
    Private _vendorCode As String
    Private _vendorName As String
    Private _contactName As String
    Private _contactEmail As String
    Private _bankID As Integer
    Private _bankName As String
    Private _accountNumber As String
    Private _accountType As String
    Private _routingNumber As String
    Private _addressBlock As String
    Private _addressCity As String
    Private _addressState As String
    Private _addressZIP As String

End Class
