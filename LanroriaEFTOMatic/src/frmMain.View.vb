Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Record screens"

    ' Each View method loads the host record behind a grid row, opens the host's record screen for
    ' it (the record's modal QuickView) and releases the record afterwards. A failed load reaches
    ' the menu handler, which reports it.

    Private Sub ViewCheck(ByVal oPayment As cEFTPayment)
        If cEFTCommon.meCurrentFESystem = EEltelixSystems.bbEltelix_PY_System Then
            Dim oCheck As CPYCheck = New CPYCheck()
            Try
                oCheck.Init(moSC)
                oCheck.Load(oPayment.ID)
                CType(oCheck, IBBDataObject).QuickView()
            Finally
                cEFTCommon.CloseFEObject(oCheck)
            End Try
        Else
            Dim oCheck As CAPCheck = New CAPCheck()
            Try
                oCheck.Init(moSC)
                oCheck.Load(oPayment.ID)
                CType(oCheck, IBBDataObject).QuickView()
            Finally
                cEFTCommon.CloseFEObject(oCheck)
            End Try
        End If
    End Sub

    Private Sub ViewVendor(ByVal oPayment As cEFTPayment)
        ShowVendor(oPayment.VendorID)
    End Sub

    Private Sub ViewRecipient(ByVal oRecip As c1099Recipient)
        ShowVendor(oRecip.VendorID)
    End Sub

    ''' <summary>
    ''' Payroll payments carry the employee's ID in VendorID, as GetEmployeeEmails reads it.
    ''' </summary>
    Private Sub ViewEmployee(ByVal oPayment As cEFTPayment)
        Dim oEmployee As CPYEmployee = New CPYEmployee()
        Try
            oEmployee.Init(moSC)
            oEmployee.Load(oPayment.VendorID)
            CType(oEmployee, IBBDataObject).QuickView()
        Finally
            cEFTCommon.CloseFEObject(oEmployee)
        End Try
    End Sub

    Private Sub ViewPurchaseOrder(ByVal oRecip As c1099Recipient)
        Dim oPO As CAPPurchaseOrder = New CAPPurchaseOrderClass()
        Try
            oPO.Init(moSC)
            oPO.Load(oRecip.PurchaseOrderID, True)
            CType(oPO, IBBDataObject).QuickView()
        Finally
            cEFTCommon.CloseFEObject(oPO)
        End Try
    End Sub

    Private Sub ShowVendor(ByVal iVendorID As Integer)
        Dim oVendor As cAPVendor = New cAPVendorClass()
        Try
            oVendor.Init(moSC)
            oVendor.Load(iVendorID, True)
            CType(oVendor, IBBDataObject).QuickView()
        Finally
            cEFTCommon.CloseFEObject(oVendor)
        End Try
    End Sub

#End Region

End Class
