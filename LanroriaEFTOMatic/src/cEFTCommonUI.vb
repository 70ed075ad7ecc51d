' Fills Windows Forms list controls with rows from the back-office data layer: saved queries,
' banks, installed systems and code-table entries. Each loader builds an ArrayList of KeyValuePair
' items, assigns it as DataSource, and only when the list is non-empty binds DisplayMember "value"
' and ValueMember "key" and picks a selection. Data objects are created, initialized with the
' shared moSC, read, and closed with CloseFEObject or CloseDown. Selection follows one pattern: a
' sentinel argument means the caller chose nothing, and then the first item is selected unless a
' blank was requested.
Option Explicit On
Option Strict Off


Public Module cEFTCommonUI

    ''' <summary>
    ''' Keeps only queries of the given system whose type equals iQueryType, skipping hidden ones
    ''' unless bShowHidden is set; keys are query IDs and texts are query names.
    ''' </summary>
    Public Sub LoadListControlWithFEQueries(ByVal oLST As System.Windows.Forms.ListControl, _
                                            ByVal iSystem As EEltelixSystems, _
                                            ByVal iQueryType As bbQueryTypes, _
                                            Optional ByVal iSelectedValue As Integer = Integer.MinValue, _
                                            Optional ByVal bShowHidden As Boolean = False)
        'code to load FE queries party to a ListControl object
        Dim oQuery As CQueryObject
        Dim oQueries As CQueryObjects = Nothing
        Dim aList As New ArrayList

        Try
            oQueries = New CQueryObjects
            ' Name sort settings are assigned before Init, which receives the shared moSC and the
            ' system whose queries are loaded.
            With oQueries
                .SortField = eQUERIESFields.QUERIES_fld_NAME
                .SortOrder = bbSortOrders.Ascending
                .Init(moSC, iSystem)
                For Each oQuery In oQueries
                    ' VB's Or does not short-circuit, so the HIDDEN field is converted with CBool
                    ' even when bShowHidden is True.
                    If Not CBool(oQuery.Fields(eQUERIESFields.QUERIES_fld_HIDDEN)) Or _
                       bShowHidden Then
                        If oQuery.Fields(eQUERIESFields.QUERIES_fld_TYPE) = iQueryType Then
                            aList.Add(New KeyValuePair(Of Integer, String)(oQuery.Fields(eQUERIESFields.QUERIES_fld_QUERIES7ID), oQuery.Fields(eQUERIESFields.QUERIES_fld_NAME).ToString))
                        End If
                    End If
                    ' Every query object is closed whether or not it was added, because the list
                    ' keeps only its ID and a copied name string.
                    CloseFEObject(oQuery)
                Next
            End With
            With oLST
                ' An empty list is still assigned, so the control ends up with no items and none
                ' of the binding or selection below runs.
                .DataSource = aList
                If aList.Count > 0 Then
                    .DisplayMember = "value"
                    .ValueMember = "key"
                    .SelectedValue = 0
                    'if a value is passed for the 'selected' element, 
                    'try to select it.  Otherwise, just select the first element
                    If iSelectedValue <> Integer.MinValue Then
                        ' The caller's value must equal a query ID key to be selected.
                        .SelectedValue = iSelectedValue
                    End If
                End If
            End With


        Finally
            ' Runs even if loading or binding throws, so the collection is released on every path.
            CloseFEObject(oQueries)
        End Try

    End Sub

    ''' <summary>
    ''' Keys are integer bank IDs; bAddBlank adds no blank item here and only stops the default
    ''' choice of the first bank.
    ''' </summary>
    Public Sub LoadListControlWithFEBanks(ByVal oListControl As System.Windows.Forms.ListControl, Optional ByVal iSelectedValue As Integer = Integer.MinValue, Optional ByVal bAddBlank As Boolean = False)
        'code to load \ bind values to a list '
        Dim aList As ArrayList = GetBanksList()

        'populate the list control and bind '
        With oListControl
            .DataSource = aList
            If aList.Count > 0 Then
                .DisplayMember = "value"
                .ValueMember = "key"
                'default selection should be top of list '
                .SelectedValue = -1

                ' Example: omitted iSelectedValue and bAddBlank False gives SelectedIndex 0, the
                ' first bank; with bAddBlank True nothing is chosen after the -1 assignment.
                If iSelectedValue <> Integer.MinValue Then
                    .SelectedValue = iSelectedValue
                Else
                    If Not bAddBlank Then
                        .SelectedIndex = 0
                    End If
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Offers at most two entries, Accounts Payable and Payroll, each only when the module is
    ''' installed and its module-level enable flag is set.
    ''' </summary>
    Public Sub LoadListControlWithFESystems(ByVal oListControl As System.Windows.Forms.ListControl, Optional ByVal eSelectedSystem As EEltelixSystems = EEltelixSystems.bbEltelix_AP_System)
        'code to load \ bind values to a list '
        Dim aList As New ArrayList

        If FEModuleInstalled(EEltelixSystems.bbEltelix_AP_System) AndAlso mbEnableAP Then
            aList.Add(New KeyValuePair(Of EEltelixSystems, String)(EEltelixSystems.bbEltelix_AP_System, "Accounts Payable"))
        End If
        If FEModuleInstalled(EEltelixSystems.bbEltelix_PY_System) AndAlso mbEnablePY Then
            aList.Add(New KeyValuePair(Of EEltelixSystems, String)(EEltelixSystems.bbEltelix_PY_System, "Payroll"))
        End If

        'populate the list control and bind '
        With oListControl
            .DataSource = aList
            If aList.Count > 0 Then
                .DisplayMember = "value"
                .ValueMember = "key"
                ' Keys are EEltelixSystems values; when the requested system is not in the list
                ' the assignment can fail, and the catch falls back to 0.
                Try
                    .SelectedValue = eSelectedSystem
                Catch ex As Exception
                    'if trying to select AP on non-AP database....
                    .SelectedValue = 0
                End Try
            End If
        End With
    End Sub
    ''' <summary>
    ''' Creates and initializes a fresh CCommonCode for each check, asks ProductIs, then closes it,
    ''' so the systems loader builds two such objects per call.
    ''' </summary>
    Public Function FEModuleInstalled(ByVal iModule As EEltelixSystems) As Boolean
        Dim bReturn As Boolean = False
        Dim oCommonCode As CCommonCode

        oCommonCode = New CCommonCode
        oCommonCode.Init(moSC)

        bReturn = oCommonCode.ProductIs(iModule)

        oCommonCode.CloseDown()

        CloseFEObject(oCommonCode)
        Return bReturn
    End Function

    ''' <summary>
    ''' Each item's text joins account name and description, for example "Operating" and "Main"
    ''' become "Operating - Main".
    ''' </summary>
    Private Function GetBanksList() As ArrayList
        'code to return banks objects for list, combo, repeater, grid, or datagrid binding
        Dim aList As New ArrayList
        Dim oBanks As cBanks

        oBanks = New cBanks
        With oBanks
            .Init(moSC)
            Dim oBank As cBank
            For Each oBank In oBanks
                aList.Add(New KeyValuePair(Of Integer, String)(oBank.Fields(EBANKSFields.BANKS_fld_BANKSID), oBank.Fields(EBANKSFields.BANKS_fld_ACCOUNTNAME).ToString + " - " + oBank.Fields(EBANKSFields.BANKS_fld_DESCRIPTION).ToString))
                ' Each bank is closed right after its ID and text are copied into the list.
                oBank.CloseDown()
            Next
            .CloseDown()
        End With
        oBanks = Nothing

        GetBanksList = aList
    End Function

    ''' <summary>
    ''' Uses GetFETableValues defaults: long descriptions, active entries only and no blank item, so
    ''' bAddBlank only suppresses selecting the first entry.
    ''' </summary>
    Public Sub LoadListControlWithFEContactPhoneTypes(ByVal oListControl As System.Windows.Forms.ListControl, Optional ByVal iSelectedValue As Integer = Integer.MinValue, Optional ByVal bAddBlank As Boolean = False)
        'code to load \ bind values to a list '
        Dim aList As ArrayList = GetFETableValues(ECodeTableNumbers.ctnumPhoneType)

        'populate the list control and bind '
        With oListControl
            .DataSource = aList
            If aList.Count > 0 Then
                .DisplayMember = "value"
                .ValueMember = "key"
                'default selection should be top of list '
                .SelectedValue = -1

                ' Phone type keys are strings, so the ID is converted to match one.
                If iSelectedValue <> Integer.MinValue Then
                    .SelectedValue = iSelectedValue.ToString
                Else
                    If Not bAddBlank Then
                        .SelectedIndex = 0
                    End If
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Unlike the other loaders, any iSelectedValue of 0 or below counts as no choice, so the
    ''' default 0 falls through to the first-item rule.
    ''' </summary>
    Public Sub LoadListControlWithFETableValues(ByVal oListControl As System.Windows.Forms.ListControl, _
                                             ByVal iTableID As Integer, _
                                             Optional ByVal iSelectedValue As Integer = 0, _
                                             Optional ByVal bUseShort As Boolean = False, _
                                             Optional ByVal bAddBlank As Boolean = False, _
                                             Optional ByVal bIncludeInactive As Boolean = False)
        'code to load \ bind values to a list '
        Dim aList As ArrayList = GetFETableValues(iTableID,
                                                    bUseShort,
                                                    bIncludeInactive,
                                                    bAddBlank,
                                                    "")

        'populate the list control and bind '
        With oListControl
            .DataSource = aList
            If aList.Count > 0 Then
                .DisplayMember = "value"
                .ValueMember = "key"
                .SelectedValue = -1

                If iSelectedValue > 0 Then
                    ' Converted to a string because table keys are string IDs; e.g. 12 is matched
                    ' against the key "12".
                    .SelectedValue = iSelectedValue.ToString
                Else
                    ' With bAddBlank True and no positive selection, nothing further is chosen
                    ' after the -1 assignment.
                    If Not bAddBlank Then
                        .SelectedIndex = 0
                    End If
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Returns string-keyed pairs of entry ID and long or short description, optionally preceded by
    ''' a blank item keyed "-1" and labelled sBlankText.
    ''' </summary>
    Public Function GetFETableValues(ByVal iTableID As Integer,
                                    Optional ByVal bUseShort As Boolean = False,
                                    Optional ByVal bIncludeInactive As Boolean = False,
                                    Optional ByVal bAddBlank As Boolean = False,
                                    Optional ByVal sBlankText As String = "") As ArrayList
        'code to return values for list, combo, repeater, grid, or datagrid binding
        Dim aList As New ArrayList
        If bAddBlank = True Then
            aList.Add(New KeyValuePair(Of String, String)("-1", sBlankText))
        End If
        Dim oColl As CTableEntries = Nothing
        Dim oTableEnt As CTableEntry = Nothing
        Try
            oColl = New CTableEntries
            oColl.Init(moSC, iTableID, True)
            For Each oTableEnt In oColl
                ' Inactive entries pass only when bIncludeInactive is True; as with Or above, both
                ' operands are evaluated.
                If bIncludeInactive Or oTableEnt.Fields(ETableEntryFields.TableEntry_fld_ACTIVE) Then
                    If bUseShort = False Then
                        aList.Add(New KeyValuePair(Of String, String)(oTableEnt.Fields(ETableEntryFields.TableEntry_fld_TABLEENTRIESID), oTableEnt.Fields(ETableEntryFields.TableEntry_fld_LONGDESCRIPTION)))
                    Else
                        aList.Add(New KeyValuePair(Of String, String)(oTableEnt.Fields(ETableEntryFields.TableEntry_fld_TABLEENTRIESID), oTableEnt.Fields(ETableEntryFields.TableEntry_fld_SHORTDESCRIPTION)))
                    End If

                End If
                ' Each entry is closed inside the loop once its fields are copied.
                oTableEnt.CloseDown()
            Next
        Finally
            ' Releases the entry the loop last held and then the collection, including when
            ' reading throws partway through.
            If Not oTableEnt Is Nothing Then
                oTableEnt.CloseDown()
                oTableEnt = Nothing
            End If
            If Not oColl Is Nothing Then
                oColl.CloseDown()
                oColl = Nothing
            End If
        End Try
        Return aList
    End Function

End Module
