Partial Public Class OrderUpdates
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stores the job name and date, then copies the incoming list entry by entry, at most 500
    ''' entries. The list must contain an empty entry or have at least 500 elements; otherwise the
    ''' loop reads past its end.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cDoWhat As String, ByRef cCrtDate As Date, cInvArray As Array)
        vp_DoWhat = cDoWhat
        ' The date becomes a short date string and is converted back into a Date. The time of day
        ' is lost on the way, so 3/4/2020 14:30 is stored as 3/4/2020 00:00.
        vp_cSentDate = cCrtDate.ToShortDateString

        ' When the first entry is empty, nothing is copied and the stored list is left as it was.
        If Not f_IsStringEmpty(cInvArray(0)) Then
            Dim i As Int16
            Dim cTemp As String
            For i = 0 To 499
                cTemp = cInvArray(i)
                vp_arUpdSalesAry(i) = cTemp
                ' The empty entry is copied before the loop exits, so it marks the end of the
                ' stored list. For entries A, B, "", the first three slots are filled.
                If f_IsStringEmpty(vp_arUpdSalesAry(i)) Then Exit For
            Next
        End If
    End Sub

    Private Sub MiscUpdates_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' A marquee bar is used because the jobs report no measurable progress, so only motion is
        ' shown.
        ProgressBar1.Style = ProgressBarStyle.Marquee
        ProgressBar1.MarqueeAnimationSpeed = 30
        UpdTitle.Text = "Updating - User Logout"
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Disabling the timer first makes the job run once, even if DoWhat takes longer than the
        ' timer interval.
        Timer1.Enabled = False
        DoWhat()
        ' The form closes whether or not a job name was matched.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Routes the stored job name to its pp_ routine. The match is on exact strings. Some names
    ''' differ from their routines: "ReSet Aloc" runs pp_LoadItemAloc, "UpdPrintQueRec" runs
    ''' pp_UpdPrintQue2, and "ReturnItemLoc" runs pp_GetItemLocation. A name with no case runs
    ''' nothing.
    ''' </summary>
    Private Sub DoWhat()
        Dim cDoWhat As String = vp_DoWhat
        Select Case cDoWhat
            Case "Discounts"
                pp_CalDiscounts()
            Case "United Inches"
                pp_CalUnitInches()
            Case "OutSideCut" 'Added 12.05.16
                pp_CalOutSideCut()
            Case "Tax Codes"
                pp_CalSalesTax()
            Case "Terms"
                pp_CalTerms()
            Case "CalCustBal"
                pp_CalCustBal()
            Case "LoadCustBal"
                pp_LoadCustBal()
            Case "LoadDistKeyID" 'AddUpdDistribution Keys for Order entry Distribution Cycle. 
                pp_LoadDistKeyID() 'Added 1.22.18
            Case "ReSet Aloc"
                pp_LoadItemAloc()
            Case "UpdItems"
                pp_UpdInventory()
            Case "UpdPrintQue"
                pp_UpdPrintQue()
            Case "UpdPrintQueRec"  'Added 7.1.13
                pp_UpdPrintQue2()  'Added 7.1.13
            Case "UpdFaxInv"
                pp_UpdFaxInv()
            Case "UpdCustomKits"  'ADDED 2.22.09   
                pp_UpdCustomKits()
            Case "UpdWebOrders"
                pp_UpdWebOrders()

            Case "UpdWebOrders2"  'ADDED 4.11.19
                pp_UpdWebOrders2()

            Case "UpdWebOrders3"  'ADDED 6.11.19
                pp_UpdWebOrders3()
            Case "ReturnCustBal"
                pp_ReturnCustBal()
            Case "ReturnItemLoc"
                pp_GetItemLocation()
            Case "ShipToEdit"
                pp_ShipToEdit()
        End Select
    End Sub

End Class
