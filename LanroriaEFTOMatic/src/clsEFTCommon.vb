' Holds one EFT payment's payee, bank, check and address data and turns its transaction lines into
' printable summaries. cEFTPayment keeps the values as simple properties plus a TransactionDetails
' list of cEFTTransactionDetail rows. FullAddress folds the address fields into an HTML block. The
' default InvoiceList property walks TransactionDetails in list order to build either an HTML
' table or comma-separated text. When distributions or miscellaneous entries are requested, each
' row's ParentID loads a CAPInvoice through cEFTCommon.moSC, so that context must be set first;
' each loaded invoice is closed before the next row.
Imports System.Text
Public Class cEFTPayment

  ' This is primarily a data class to hold information.  It mirrors the values stored in the state table
  Private _amount As Decimal
  Private _bankID As Integer
  Private _bankAccount As String
  Private _bankDescription As String
  Private _checkAmount As Decimal
  Private _checkDate As Date
  Private _checkNotes As String
  Private _checkNumber As Integer
  Private _iD As Integer
  Private _checkType As String
  Private _contactName As String
  Private _contactID As Integer
  Private _description As String
  Private _noticeSent As Boolean
  Private _payeeName As String
  Private _payeeCode As String
  Private _transactionNotes As String
  Private _taxID As String
  Private _unwritten As Boolean
  Private _addressBlock As String
  Private _addressCity As String
  Private _addressState As String
  Private _addressZIP As String
  Private _vendorID As Integer
  ''' <summary>
  ''' These fields start as String.Empty while the fields above start as Nothing, so only these
  ''' properties return an empty string on a fresh instance.
  ''' </summary>
  Private _VendorUserID As String = String.Empty
  Private _VendorName As String = String.Empty
  Private _contactEmail As String = String.Empty
  Private _EFTEntryDescription As String = String.Empty

  Private _EFTFederalID As String = String.Empty
  Private _EFTBankName As String = String.Empty
  Private _EFTBankAccountType As String = String.Empty
  Private _EFTBankAccountNumber As String = String.Empty
  ''' <summary>
  ''' InvoiceList casts each element to cEFTTransactionDetail in its For Each, so any other element
  ''' type fails there at run time; list order matters because balances carry from one row to the
  ''' next.
  ''' </summary>
  Public TransactionDetails As New ArrayList

  Public Property AddressBlock() As String
    Get
      AddressBlock = _addressBlock
    End Get
    Set(ByVal Value As String)
      _addressBlock = Value
    End Set
  End Property
  Public Property AddressCity() As String
    Get
      AddressCity = _addressCity
    End Get
    Set(ByVal Value As String)
      _addressCity = Value
    End Set
  End Property
  Public Property AddressState() As String
    Get
      AddressState = _addressState
    End Get
    Set(ByVal Value As String)
      _addressState = Value
    End Set
  End Property
  Public Property AddressZIP() As String
    Get
      AddressZIP = _addressZIP
    End Get
    Set(ByVal Value As String)
      _addressZIP = Value
    End Set
  End Property
  Public Property Amount() As Decimal
    Get
      Amount = _amount
    End Get
    Set(ByVal Value As Decimal)
      _amount = Value
    End Set
  End Property

  Public Property BankAccount() As String
    Get
      BankAccount = _bankAccount
    End Get
    Set(ByVal Value As String)
      _bankAccount = Value
    End Set
  End Property

  Public Property BankDescription() As String
    Get
      BankDescription = _bankDescription
    End Get
    Set(ByVal Value As String)
      _bankDescription = Value
    End Set
  End Property
  Public Property BankID() As Integer
    Get
      BankID = _bankID
    End Get
    Set(ByVal Value As Integer)
      _bankID = Value
    End Set
  End Property
  Public Property CheckAmount() As Decimal
    Get
      CheckAmount = _checkAmount
    End Get
    Set(ByVal Value As Decimal)
      _checkAmount = Value
    End Set
  End Property
  Public Property CheckDate() As Date
    Get
      CheckDate = _checkDate
    End Get
    Set(ByVal Value As Date)
      _checkDate = Value
    End Set
  End Property

  Public Property CheckNotes() As String
    Get
      CheckNotes = _checkNotes
    End Get
    Set(ByVal Value As String)
      _checkNotes = Value
    End Set
  End Property
  Public Property CheckNumber() As Integer
    Get
      CheckNumber = _checkNumber
    End Get
    Set(ByVal Value As Integer)
      _checkNumber = Value
    End Set
  End Property
  Public Property CheckType() As String
    Get
      CheckType = _checkType
    End Get
    Set(ByVal Value As String)
      _checkType = Value
    End Set
  End Property
  Public Property ContactEmail() As String
    Get
      ContactEmail = _contactEmail
    End Get
    Set(ByVal Value As String)
      _contactEmail = Value
    End Set
  End Property
  Public Property ContactID() As Integer
    Get
      ContactID = _contactID
    End Get
    Set(ByVal Value As Integer)
      _contactID = Value
    End Set
  End Property
  Public Property ContactName() As String
    Get
      ContactName = _contactName
    End Get
    Set(ByVal Value As String)
      _contactName = Value
    End Set
  End Property

  Public Property Description() As String
    Get
      Description = _description
    End Get
    Set(ByVal Value As String)
      _description = Value
    End Set
  End Property
  Public Property EFTBankName() As String
    Get
      EFTBankName = _EFTBankName
    End Get
    Set(ByVal Value As String)
      _EFTBankName = Value
    End Set
  End Property
  Public Property EFTBankAccountType() As String
    Get
      EFTBankAccountType = _EFTBankAccountType
    End Get
    Set(ByVal Value As String)
      _EFTBankAccountType = Value
    End Set
  End Property

  Public Property EFTBankAccountNumber() As String
    Get
      EFTBankAccountNumber = _EFTBankAccountNumber
    End Get
    Set(ByVal Value As String)
      _EFTBankAccountNumber = Value
    End Set
  End Property

  Public Property EFTEntryDescription() As String
    Get
      EFTEntryDescription = _EFTEntryDescription
    End Get
    Set(ByVal Value As String)
      _EFTEntryDescription = Value
    End Set
  End Property
  Public Property EFTFederalID() As String
    Get
      EFTFederalID = _EFTFederalID
    End Get
    Set(ByVal Value As String)
      _EFTFederalID = Value
    End Set
  End Property

  Public Property ID() As Integer
    Get
      ID = _iD
    End Get
    Set(ByVal Value As Integer)
      _iD = Value
    End Set
  End Property

  Public Property NoticeSent() As Boolean
    Get
      NoticeSent = _noticeSent
    End Get
    Set(ByVal Value As Boolean)
      _noticeSent = Value
    End Set
  End Property
  Public Property PayeeCode() As String
    Get
      PayeeCode = _payeeCode
    End Get
    Set(ByVal Value As String)
      _payeeCode = Value
    End Set
  End Property
  Public Property PayeeName() As String
    Get
      PayeeName = _payeeName
    End Get
    Set(ByVal Value As String)
      _payeeName = Value
    End Set
  End Property
  Public Property TransactionNotes() As String
    Get
      TransactionNotes = _transactionNotes
    End Get
    Set(ByVal Value As String)
      _transactionNotes = Value
    End Set
  End Property
  Public Property TaxID() As String
    Get
      TaxID = _taxID
    End Get
    Set(ByVal Value As String)
      _taxID = Value
    End Set
  End Property
  Public Property Unwritten() As Boolean
    Get
      Unwritten = _unwritten
    End Get
    Set(ByVal Value As Boolean)
      _unwritten = Value
    End Set
  End Property
  Public Property VendorID() As Integer
    Get
      VendorID = _vendorID
    End Get
    Set(ByVal Value As Integer)
      _vendorID = Value
    End Set
  End Property
  ''' <summary>
  ''' Newlines in AddressBlock become &lt;BR&gt;, and a closing &lt;BR&gt; is added only when the
  ''' block is non-blank and does not already end in one. Example: block "1 Elm St", city "Dover",
  ''' state "DE", ZIP "19901" gives "1 Elm St&lt;BR&gt;Dover, DE  19901&lt;BR&gt;". With no city but
  ''' a state or ZIP, only "DE  19901&lt;BR&gt;" follows. AddressCity, AddressState and AddressZIP
  ''' are trimmed directly, so they need values, even empty strings, before this is read.
  ''' </summary>
  Public ReadOnly Property FullAddress() As String
    Get
      Dim sAddress As New StringBuilder
      sAddress.Append(Replace(AddressBlock, vbNewLine, "<BR>"))
      ' Comparing the upper-cased last four characters also catches a block that already ends in a
      ' lower-case "<br>", so the break is not doubled.
      If sAddress.ToString.Trim.Length > 0 AndAlso Right(sAddress.ToString.Trim, 4).ToUpper <> "<BR>" Then
        sAddress.Append("<BR>")
      End If
      If AddressCity.Trim.Length > 0 Then
        sAddress.Append(String.Concat(AddressCity.Trim, ", ", AddressState.Trim, "  ", AddressZIP.Trim, "<BR>"))
      ElseIf AddressState.Trim.Length > 0 OrElse AddressZIP.Trim.Length > 0 Then
        sAddress.Append(String.Concat(AddressState.Trim, "  ", AddressZIP.Trim, "<BR>"))
      End If
      Return sAddress.ToString
    End Get
  End Property
  ''' <summary>
  ''' Default property with three arguments, so callers can write payment(bHTML, bDist, bMisc).
  ''' bHTML chooses an HTML table over comma-separated text. The other two flags add account lines
  ''' loaded from each row's parent invoice.
  ''' </summary>
  Default Public ReadOnly Property InvoiceList(ByVal bHTML As Boolean, ByVal bIncludeDistributions As Boolean, ByVal bIncludeMiscEntries As Boolean) As String
    Get
      Dim sInvoiceDetail As StringBuilder = New StringBuilder
      Dim bFirst As Boolean = True
      Dim bHeader As Boolean
      Dim sOpeningBalance As String = ""
      Dim curInvAmount As Decimal
      Dim curRunningTotal As Decimal
      Dim curPayAmount As Decimal
      Dim curDiscountAmount As Decimal
      Dim sLastRunningTotal As String = ""
      Dim sTransactionNumber As String
      Dim oInv As CAPInvoice
      Dim oParentInvoice As CAPInvoice
      Dim poDist As IBBDistribution
      Dim poMisc As IBBDistribution
      Dim sDescription As String
      Dim oTrans As cEFTTransactionDetail
      Dim sDiscountAmount As String
      Dim sPayAmount As String

      If bHTML Then
        sInvoiceDetail.Append("<TABLE width=""95%"" border=""1"">")
        sInvoiceDetail.Append("<TR><TD>Invoice Number</TD><TD>Date</TD><TD>Description</TD><TD>Invoice Amount</TD><TD>Discount/Credit</TD><TD>Amount Paid</TD></TR>")
      Else
        sInvoiceDetail.Append("Invoice Number, Date, Description, Invoice Amount, Discount/Credit, Amount Paid" & vbNewLine)
      End If
      For Each oTrans In TransactionDetails
        sTransactionNumber = CNTS(oTrans.TransactionNumber, True)
        ' Blank transaction numbers and descriptions are shown as "N/A", but only the HTML branch
        ' uses these substituted values.
        If String.IsNullOrEmpty(sTransactionNumber) Then sTransactionNumber = "N/A"
        sDescription = CNTS(oTrans.Description, True)
        If String.IsNullOrEmpty(sDescription) Then sDescription = "N/A"
        ' An "Invoice" row restarts the balance at its own InvoiceAmount. Any other row opens with
        ' the previous row's closing total, so a credit memo is applied against the row listed
        ' just before it. The first row also starts from its own InvoiceAmount, because bFirst
        ' begins True.
        If oTrans.TransactionType = "Invoice" Then bFirst = True
        If bFirst Then
          sOpeningBalance = FormatCurrency(oTrans.InvoiceAmount, 2, TriState.True, TriState.True, TriState.True)
          bFirst = False
        Else
          sOpeningBalance = sLastRunningTotal
        End If
        sDiscountAmount = FormatCurrency(oTrans.DiscountAmount, 2, TriState.True, TriState.True, TriState.True)
        ' The running total is computed from the formatted currency strings, which VB converts
        ' back to numbers for the subtraction and then formats again.
        sLastRunningTotal = FormatCurrency(sOpeningBalance - sDiscountAmount, 2, TriState.True, TriState.True, TriState.True)
        ' Worked example: an invoice with InvoiceAmount 100 and DiscountAmount 2 opens at $100.00
        ' and closes at $98.00. A following Credit Memo with DiscountAmount 0 and Amount 10 opens
        ' at $98.00, shows $10.00 as Discount/Credit and closes at $88.00.
        If oTrans.TransactionType = "Credit Memo" Then
          sDiscountAmount = FormatCurrency(oTrans.Amount, 2, TriState.True, TriState.True, TriState.True)
          sLastRunningTotal = FormatCurrency(sLastRunningTotal - sDiscountAmount, 2, TriState.True, TriState.True, TriState.True)
        Else
          ' Credit memo amounts are kept out of the paid total. curRunningTotal and
          ' curDiscountAmount still take every row's InvoiceAmount and DiscountAmount, including
          ' credit memos.
          curPayAmount += oTrans.Amount
        End If
        curRunningTotal += oTrans.InvoiceAmount
        curDiscountAmount += oTrans.DiscountAmount
        If bHTML Then
          sInvoiceDetail.Append("<TR>")
          ' The Invoice Amount cell shows the opening balance only on "Invoice" rows and "N/A"
          ' otherwise. The Amount Paid cell shows the closing running balance, not oTrans.Amount
          ' as in the text branch.
          sInvoiceDetail.Append(String.Concat("<TD>", oTrans.TransactionType, "&nbsp;", sTransactionNumber, "</TD>", "<TD>", CStr(oTrans.DetailDate), "</TD>", "<TD>", sDescription, "</TD>", "<TD>", If(oTrans.TransactionType = "Invoice", sOpeningBalance, "N/A"), "</TD>", "<TD>", sDiscountAmount, "</TD>", "<TD>", sLastRunningTotal, "</TD>"))
          sInvoiceDetail.Append("</TR>")
          If bIncludeDistributions OrElse bIncludeMiscEntries Then
            ' One parent invoice is loaded per row and serves both the distribution and the
            ' miscellaneous sections.
            oParentInvoice = New CAPInvoice
            oParentInvoice.Init(cEFTCommon.moSC)
            oParentInvoice.Load(oTrans.ParentID)
            If bIncludeDistributions AndAlso oParentInvoice.Distribution.Count > 0 Then
              sInvoiceDetail.Append("<TR>")
              sInvoiceDetail.Append("<TD colspan=""4"">")
              ' bHeader makes the "Details" caption appear once, just before the first
              ' distribution line.
              bHeader = True
              For Each poDist In oParentInvoice.Distribution
                If bHeader Then
                  sInvoiceDetail.Append("<U>Details</U><BR>")
                  bHeader = False
                End If
                ' Each distribution prints its amount and the description of its debit account
                ' number.
                sInvoiceDetail.Append(String.Concat("&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;", FormatCurrency(CDec(poDist.get_Fields(EBBDistributionsFields.BBDISTRIBUTIONS_fld_AMOUNT)), 2, TriState.True, TriState.True, TriState.True), " - ", moGL.GetAccountDescription((poDist.get_Fields(EBBDistributionsFields.BBDISTRIBUTIONS_fld_DEBITACCTNUM))), "<BR>"))
              Next poDist
              sInvoiceDetail.Append("</TD>")
              sInvoiceDetail.Append("</TR>")
            End If
            ' Reset so the miscellaneous section gets its own caption, written only when at least
            ' one entry exists.
            bHeader = True
            If bIncludeMiscEntries AndAlso oParentInvoice.MiscellaneousEntries.Count > 0 Then
              sInvoiceDetail.Append("<TR>")
              sInvoiceDetail.Append("<TD colspan=""4"">")
              If bHeader Then
                sInvoiceDetail.Append("<U>Miscellaneous Entries</U><BR>")
                bHeader = False
              End If
              For Each poMisc In oParentInvoice.MiscellaneousEntries
                ' Unlike distributions, each miscellaneous entry shows both its debit and its
                ' credit account descriptions.
                sInvoiceDetail.Append(String.Concat("&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;", FormatCurrency(CDec(poMisc.get_Fields(EBBDistributionsFields.BBDISTRIBUTIONS_fld_AMOUNT)), 2, TriState.True, TriState.True, TriState.True), " - ", moGL.GetAccountDescription((poMisc.get_Fields(EBBDistributionsFields.BBDISTRIBUTIONS_fld_DEBITACCTNUM))), " credited to ", moGL.GetAccountDescription((poMisc.get_Fields(EBBDistributionsFields.BBDISTRIBUTIONS_fld_CREDITACCTNUM))), "<BR>"))
              Next
              sInvoiceDetail.Append("</TD>")
              sInvoiceDetail.Append("</TR>")
            End If
            ' The loaded invoice is closed and released before the next row creates another.
            CloseFEObject(oParentInvoice)
            oParentInvoice = Nothing
          End If
        Else 'Not HTML!
          ' The text branch writes the raw TransactionNumber and Description and the unadjusted
          ' InvoiceAmount, DiscountAmount and Amount, so running balances and credit memo handling
          ' do not appear here.
          sInvoiceDetail.Append(oTrans.TransactionType & " " & oTrans.TransactionNumber & ", " & CStr(oTrans.DetailDate) & ", " & oTrans.Description & ", " & FormatCurrency(oTrans.InvoiceAmount, 2, TriState.True, TriState.True, TriState.True) & ", " & FormatCurrency(oTrans.DiscountAmount, 2, TriState.True, TriState.True, TriState.True) & ", " & FormatCurrency(oTrans.Amount, 2, TriState.True, TriState.True, TriState.True) & vbNewLine)
          ' Only distributions are listed in text mode; bIncludeMiscEntries has no effect in this
          ' branch.
          If bIncludeDistributions Then
            oInv = New CAPInvoice
            oInv.Init(cEFTCommon.moSC)
            oInv.Load(oTrans.ParentID)
            For Each poDist In oInv.Distribution
              sInvoiceDetail.Append(String.Concat(FormatCurrency(CDec(poDist.get_Fields(EBBDistributionsFields.BBDISTRIBUTIONS_fld_AMOUNT)), 2, TriState.True, TriState.True, TriState.True), " - ", moGL.GetAccountDescription((poDist.get_Fields(EBBDistributionsFields.BBDISTRIBUTIONS_fld_DEBITACCTNUM))), vbNewLine))
            Next
            CloseFEObject(oInv)
            oInv = Nothing
          End If
        End If
      Next
      If bHTML Then
        ' The totals row is written only for the plain table, without interleaved detail rows;
        ' text output gets no totals line.
        If Not bIncludeDistributions AndAlso Not bIncludeMiscEntries Then
          sInvoiceDetail.Append(String.Concat("<TR><TD>&nbsp;</TD><TD>&nbsp;</TD><TD>Totals</TD><TD>", FormatCurrency(curRunningTotal, 2, TriState.True, TriState.True, TriState.True), "</TD><TD>", FormatCurrency(curDiscountAmount, 2, TriState.True, TriState.True, TriState.True), "</TD><TD>", FormatCurrency(curPayAmount, 2, TriState.True, TriState.True, TriState.True), "</TD></TR>"))
        End If
        sInvoiceDetail.Append("</TABLE>")
      End If
      Return (sInvoiceDetail.ToString)
    End Get
  End Property
  

  Public Property PayeeLastName() As String
    Get
      Return _PayeeLastName
    End Get
    Set(ByVal value As String)
      _PayeeLastName = value
    End Set
  End Property
  Private _PayeeLastName As String


End Class
''' <summary>
''' One line of a payment as read by InvoiceList. TransactionType "Invoice" or "Credit Memo" steers
''' the balance logic there, and ParentID is the key passed to CAPInvoice.Load. InvoiceList does not
''' read Distributions or MiscEntries; it reloads those from the parent invoice.
''' </summary>
Public Class cEFTTransactionDetail
  Public Amount As Decimal
  Public ID As Integer
  Public DetailDate As Date
  Public Description As String
  Public DiscountAmount As Decimal
  Public TransactionNumber As String
  Public TransactionType As String
  Public InvoiceAmount As Decimal
  Public Distributions As New ArrayList
  Public MiscEntries As New ArrayList
  Public ParentID As Integer
  Public Sub New()
  End Sub
End Class
''' <summary>
''' Plain holder of an amount and two account strings, with no behaviour of its own.
''' </summary>
Public Class cEFTTransactionDistribution
  Public Amount As Decimal
  Public DRAccount As String
  Public CRAccount As String
End Class
