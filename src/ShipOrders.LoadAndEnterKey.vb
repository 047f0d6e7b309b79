Imports EvmeRel.OrdersDataSet
Imports EvmeRel.SystemDataSet

Imports EvmeRel.InventoryDataSetTableAdapters

Partial Public Class ShipOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Must be called before the form is shown, because Form_Load reads vp_DoWhat; the ByRef
    ''' argument is only read, never written back.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cDoWhat As String)
        vp_DoWhat = cDoWhat
    End Sub
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lms_row As Object
        Dim lms_table As DataTable

        ' When thread slot 1 is busy, the user is told and the form closes; Exit Sub stops the
        ' data loads from running against a closing form.
        If v_cThreadRunning(1) Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If

        Me.m_WarehouseCheckBox.CheckState = CheckState.Checked

        ' The last argument steps down 3, 2, 1, 0 as each load phase finishes.
        p_ProGressBar(True, "Retrieving System Data...", 3)
        Me.WarehouseTableAdapter.Fill(Me.SystemDataSet.Warehouse)
        Me.LookUp1TableAdapter.Fill(Me.SystemDataSet.LookUp1)
        ' Only LookUp2 rows for level "1" are loaded.
        Me.LookUp2TableAdapter.FillByLevelID(Me.SystemDataSet.LookUp2, "1")
        Me.TermsTableAdapter.Fill(Me.SystemDataSet.Terms)

        p_ProGressBar(False, "Retrieving System Invt Data...", 2)
        Me.InventoryTableAdapter.FillByClass(Me.InventoryDataSet.Inventory, "Misc")

        p_ProGressBar(False, "Setting Up System Data...", 1)

        LoadShippingAddOn()

        f_SetUpPrintUpd("EmptyTrueQue", False)

        LoadLockTerms()

        p_ProGressBar(False, "Setting Up System Data...", 0)
        v_WorkProGressBar.Hide()

        Me.FormHeader.Text = "Confirm Orders"
        Me.m_GetNextPanelHeader.Text = "Confirm Orders Process..."

        ' Any value other than "P" leaves the confirm-mode headers set just above.
        If vp_DoWhat = "P" Then
            vp_PostShipment = True
            Me.FormHeader.Text = "Post Shipments"
            Me.m_GetNextPanelHeader.Text = "Post Shipments Process..."
        End If

        With Me.SystemDataSet
            lms_table = .Warehouse
        End With

        ' Rows are typed Object so the columns are read by late binding; the first matching row
        ' wins.
        For Each lms_row In lms_table.Rows
            If lms_row.c_sysid = Mid(v_CompNo, 1, 3) Then
                vp_DefCopies = lms_row.c_ivcopy
                Exit For
            End If
        Next

        For Each lms_row In lms_table.Rows
            If lms_row.c_sysid = "001" Then
                ' Both dates start from the same c_lstcldate; only vp_NextPeriodDate is moved
                ' forward below.
                vp_NextPeriodDate = f_ReturnFilterDateTimes(False, lms_row.c_lstcldate)
                vp_LastPeriodDate = f_ReturnFilterDateTimes(False, lms_row.c_lstcldate)
                Exit For
            End If
        Next

        Me.m_PrtCopies.Text = vp_DefCopies.ToString("N0")

        ' The search starts on the day after the last close, and the period code of that day
        ' becomes the reference value cCurSD.
        vp_NextPeriodDate = vp_NextPeriodDate.AddDays(1)
        Dim cCurSD As String = f_ReturnPeriodNSD(vp_NextPeriodDate)
        Dim cNewSD As String = f_ReturnPeriodNSD(vp_NextPeriodDate)
        ' The date moves ahead one day at a time until the period code changes, then steps back
        ' one day, so it lands on the last day that still has the reference code. For example,
        ' with a close on March 31 and one code for every April day, the walk reaches May 1, sees
        ' the new code, steps back and stops on April 30. After the step back the codes still
        ' differ, so the loop ends.
        While cCurSD = cNewSD
            vp_NextPeriodDate = vp_NextPeriodDate.AddDays(1)
            cNewSD = f_ReturnPeriodNSD(vp_NextPeriodDate)
            If cCurSD <> cNewSD Then
                vp_NextPeriodDate = vp_NextPeriodDate.AddDays(-1)
            End If
        End While

        Me.m_ItemNoRadio.Checked = True
        Me.m_ManShipToLink.Text = "Manual ShipTo Address"

        ' The MiscUpdates dialog is modal, so loading waits until it closes; Using disposes it
        ' afterward.
        Using x_MiscUpdates As New MiscUpdates
            x_MiscUpdates.ReceiveVars("UserSubTest")
            x_MiscUpdates.TopLevel = True
            x_MiscUpdates.ShowDialog()
        End Using

        TrdLoadSubTables("nothing", "I")

    End Sub

    Private Sub LoadLockTerms()

        Dim lms_row As Object
        Dim lms_table As DataTable

        Dim cntr As Integer

        With Me.SystemDataSet
            lms_table = .Terms
        End With

        ' Every slot is reset to an empty string first, because the fill loop below looks for the
        ' first empty slot.
        For cntr = 0 To 74
            vp_LockTermsAry(cntr) = ""
        Next

        For Each lms_row In lms_table.Rows
            ' Only a term that is active, is at level "2" and has its password on gets in; each
            ' qualifying row takes the first free slot.
            If lms_row.c_active And lms_row.c_level = "2" And lms_row.c_ispasswordon Then
                ' If all 75 slots are full, the inner loop finds no empty slot and the term is
                ' dropped; duplicate names are stored again.
                For cntr = 0 To 74
                    If f_IsStringEmpty(vp_LockTermsAry(cntr)) Then
                        vp_LockTermsAry(cntr) = lms_row.c_selname
                        Exit For
                    End If
                Next
            End If
        Next

    End Sub

    ''' <summary>
    ''' Shared by the listed text boxes and combo boxes, so that Enter acts like Tab on data-entry
    ''' fields.
    ''' </summary>
    Private Sub AnyText_EnterKey(ByVal sender As Object, ByVal e As KeyPressEventArgs) _
    Handles m_PrtCopies.KeyPress, C_terrcodeTextBox.KeyPress, C_taxcodeTextBox.KeyPress, C_shipviaComboBox.KeyPress, C_routeTextBox.KeyPress, _
             C_ponumTextBox.KeyPress, C_comt3TextBox.KeyPress, C_comt2TextBox.KeyPress, C_comt1TextBox.KeyPress, C_termsComboBox.KeyPress, _
             C_deptcodeTextBox.KeyPress, C_colamtTextBox.KeyPress, C_mapcodeTextBox.KeyPress, m_GetNextPanelOrdNo.KeyPress

        If e.KeyChar = ChrW(Keys.Return) Then
            ' Marking the key as handled keeps the control from acting on the Return itself; focus
            ' then moves to the next control in tab order through SendTabKey.
            e.Handled = True
            SendTabKey("{TAB}")
        End If

    End Sub

End Class
