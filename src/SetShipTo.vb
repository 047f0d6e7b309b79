''' <summary>
''' Lets the user enter or edit the ship-to address for one order number, with the poShipTo rows
''' held in InventoryDataSet, bound to the text boxes through PoShipToBindingSource and saved
''' through TableAdapterManager. The caller must call ReceiveVars before showing the form, because
''' Load reads the order number, active flag and type order to choose a path. The "SP" path loads
''' rows by order type and runs LoadAddress, which edits the order's row, reuses a row marked D,
''' adds a keyed row, or, when inactive, marks the order's row D. The "I" path loads by invoice
''' number and runs LoadAddress2, which saves and closes at once. SetUpReturn writes a status code
''' and the address lines to slots 10 to 14 through p_PassValuesC, saves on A or D, and closes the
''' form.
''' </summary>
Public Class SetShipTo
    Dim vp_OrderNoID As String = ""        ' Return Receive Value From Calling Program or Application
    Dim vp_ActiveOn As Boolean = False     ' Return Receive Value From Calling Program or Application
    Dim vp_TypeOrder As String = ""        ' Return Receive Value From Calling Program or Application
    ''' <summary>
    ''' Set True while the form closes, after Cancel, or while a TBD entry is filled in, so that
    ''' ShipToAny_Validated raises no prompts then.
    ''' </summary>
    Dim vp_InputOff As Boolean = False

    ''' <summary>
    ''' The arguments are only copied into fields; nothing is written back through ByRef.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cOrderNoID As String, ByRef cOnorOff As Boolean, ByRef cTypeOrder As String)
        vp_OrderNoID = cOrderNoID       ' Set Receive Value For This Form
        vp_ActiveOn = cOnorOff          ' Set Receive Value For This Form
        vp_TypeOrder = cTypeOrder       ' Set Receive Value For This Form
    End Sub

    Private Sub Base_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The two checks are independent, so each path runs whenever its own check against the
        ' type order succeeds.
        If f_IsThisCharPresent("SP", vp_TypeOrder) Then
            If vp_ActiveOn Then
                ' Show progress to user
                p_ProGressBar(True, "Retrieving ShipTo Address Data...", 1)
            End If
            ' This line of code loads data into the 'InventoryDataSet.poShipTo' table. You can move, or remove it, as needed.
            Me.PoShipToTableAdapter.FillByOrderType(Me.InventoryDataSet.poShipTo, vp_TypeOrder)
            '
            p_PassValuesC(10, "C")
            ' Slot 10 is preset to "C" with empty lines, so closing with the X button, which never
            ' reaches SetUpReturn, leaves the caller a cancel result.
            p_PassValuesC(11, "")
            p_PassValuesC(12, "")
            p_PassValuesC(13, "")
            p_PassValuesC(14, "")
            If vp_ActiveOn Then
                'Hide the progress bar and return to the main form 
                v_WorkProGressBar.Hide()
            End If
            LoadAddress()
        End If
        If f_IsThisCharPresent("I", vp_TypeOrder) Then
            ' Loads the rows matching this order number with "S" as the second filter, and
            ' LoadAddress2 then saves and closes without showing the fields for editing.
            Me.PoShipToTableAdapter.FillByInvNo(Me.InventoryDataSet.poShipTo, vp_OrderNoID, "S")
            LoadAddress2()
        End If
    End Sub

    Private Sub OrderEntry_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ShipToC_keyidTextBox.Visible = False
        ShipToC_ponumTextBox.Visible = False
        ShipToC_statcodeTextBox.Visible = False
        ShipToC_typeorderTextBox.Visible = False
        ' Cancel is hidden, so the X button is the only way to cancel.
        ShipToCmdCancel.Visible = False
    End Sub

    Private Sub AnyText_EnterKey(sender As Object, e As KeyPressEventArgs) Handles ShipToC_addr1TextBox.KeyPress, ShipToC_addr2TextBox.KeyPress,
                ShipToC_addr3TextBox.KeyPress, ShipToC_addr4TextBox.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True ' Prevents the sound effect when key pressed.
            ' Enter moves focus to the next field, which also fires the Validated checks on the
            ' field being left.
            SendTabKey("{TAB}")
        End If
    End Sub

    Private Sub All_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Validated can fire while the form closes, and this flag stops it from prompting then.
        vp_InputOff = True
    End Sub

    Private Sub LoadAddress()
        Dim vp_NewAddress As Boolean
        Dim vp_KeyID As String
        Dim vp_Count As Integer
        Dim vp_CurRecNo As String
        Dim vp_KeyCount As Short
        If vp_ActiveOn Then
            vp_NewAddress = True
            vp_KeyID = "na"
            ' Verify not a new address by checking ponum
            PoShipToBindingSource.Position = PoShipToBindingSource.Find("c_ponum", vp_OrderNoID)
            ' Checks the bound text box rather than Find's result, so vp_NewAddress turns False
            ' only when the current row really carries this order number.
            If ShipToC_ponumTextBox.Text = vp_OrderNoID Then
                vp_NewAddress = False
                ' "E" marks an existing address, whose lines are kept below.
                ShipToC_statcodeTextBox.Text = "E"
            End If
            If vp_NewAddress = True Then
                ' Possible new address for a Blanket PO.
                With Me.InventoryDataSet.poShipTo
                    ' Rows are late-bound as Object, and the first row whose status is "D"
                    ' supplies the key to reuse.
                    For Each MyDrv As Object In .Rows
                        ' Run through poShipTo table and see if there is a previously
                        ' deleted address.
                        If MyDrv.c_statcode = "D" Then
                            vp_KeyID = MyDrv.c_keyid
                            ' Deleted address found so now get that record. 
                            Exit For
                        End If
                    Next
                End With
            End If
            If vp_NewAddress = True And vp_KeyID <> "na" Then
                ' Get the previously deleted address record to be overwritten.
                PoShipToBindingSource.Position = PoShipToBindingSource.Find("c_keyid", vp_KeyID)
                ' Verify not a new address by checking keyid
                If ShipToC_keyidTextBox.Text = vp_KeyID Then
                    vp_NewAddress = False
                End If
            End If
            If vp_NewAddress = True Then
                ' If true create a new address for this order otherwise just update it.
                vp_Count = PoShipToBindingSource.Count
                ' vp_Count is taken before AddNew, so it counts the rows loaded for this order
                ' type.
                PoShipToBindingSource.AddNew()
                vp_CurRecNo = CStr(vp_Count + 1)
                ' The key is the last 10 characters of zeros, type and count: a count of 5 with
                ' type "P" gives "00000000P5", and a count of 123 gives "00000000P123", cut at
                ' position 3 to "000000P123".
                vp_CurRecNo = "00000000" & vp_TypeOrder & Trim(CStr(vp_Count))
                vp_KeyCount = CShort(Len(Trim(vp_CurRecNo)))
                ShipToC_keyidTextBox.Text = Mid(vp_CurRecNo, (vp_KeyCount - 9), 10)
            End If
            ShipToC_ponumTextBox.Text = vp_OrderNoID
            ' Check to see if W/H Pod
            If f_IsThisCharPresent("E", ShipToC_statcodeTextBox.Text) = False Then
                ShipToC_addr1TextBox.Text = ""
                ShipToC_addr2TextBox.Text = ""
                ShipToC_addr3TextBox.Text = ""
                ShipToC_addr4TextBox.Text = ""
            End If
            ShipToC_statcodeTextBox.Text = "O"
            ShipToC_typeorderTextBox.Text = vp_TypeOrder
            m_ShipToPanel.Visible = True
            ' Set after the clears, so Apply stays disabled until a later text change finds
            ' company, street and city all filled, even for a complete existing address.
            ShipToCmdApply.Enabled = False
            ShipToC_addr1TextBox.Focus()    ' SentTo Field First
            Exit Sub
        Else
            ' When inactive, the order's row is marked "D" so a later new address can reuse it,
            ' and SetUpReturn("D") saves it.
            PoShipToBindingSource.Position = PoShipToBindingSource.Find("c_ponum", vp_OrderNoID)
            If ShipToC_ponumTextBox.Text = vp_OrderNoID Then
                ShipToC_statcodeTextBox.Text = "D"
                PoShipToBindingSource.EndEdit()
            End If
            Call SetUpReturn("D")
        End If
    End Sub

    Private Sub LoadAddress2()
        Dim vp_SentTo As String
        ' Read before slots 10 to 14 are reset below, then written into c_ponum of the matching
        ' row.
        vp_SentTo = f_ReturnValuesC(10, 1)
        p_PassValuesC(10, "C")
        p_PassValuesC(11, "")
        p_PassValuesC(12, "")
        p_PassValuesC(13, "")
        p_PassValuesC(14, "")
        ' Verify not a new address by checking ponum
        PoShipToBindingSource.Position = PoShipToBindingSource.Find("c_ponum", vp_OrderNoID)
        If ShipToC_ponumTextBox.Text = vp_OrderNoID Then
            ShipToC_ponumTextBox.Text = vp_SentTo
            PoShipToBindingSource.EndEdit()
            Try
                ' A failed save is only reported, and the form closes either way.
                Me.TableAdapterManager.UpdateAll(Me.InventoryDataSet)
            Catch ex As Exception
                MsgBox(ex.Message, vbOKOnly Or vbCritical)
            End Try
        End If
        Me.Close()
    End Sub

    Private Sub ShipToCmdCancel_Click(sender As Object, e As EventArgs) Handles ShipToCmdCancel.Click
        vp_InputOff = True
        ' Drops uncommitted edits on the current row, and SetUpReturn("C") closes without saving.
        PoShipToBindingSource.CancelEdit()
        Call SetUpReturn("C")
    End Sub

    Private Sub ShipToCmdApply_Click(sender As Object, e As EventArgs) Handles ShipToCmdApply.Click
        ' Commits the bound text box values into the row before SetUpReturn saves it.
        PoShipToBindingSource.EndEdit()
        Call SetUpReturn("A")
    End Sub

    Private Sub ShipToAny_Validated(sender As Object, e As EventArgs) Handles ShipToC_addr1TextBox.Validated,
                                            ShipToC_addr2TextBox.Validated, ShipToC_addr3TextBox.Validated
        Dim vp_SelectedTextBox As String
        If vp_InputOff Then
            Exit Sub
        End If
        vp_SelectedTextBox = CType(sender, TextBox).Name
        If vp_SelectedTextBox.StartsWith("ShipToC_addr1TextBox") Then
            v_Msg = "Invalid Entry - You must enter at least one character for the ShipTo Company Name..."
            ' An empty company line offers a TBD entry; declining keeps focus on the company line
            ' with Apply disabled.
            If f_IsStringEmpty(ShipToC_addr1TextBox.Text) = True Then
                v_Msg = "Is this a TBD (To-Be-Determined)?"
                v_MsgIcon = 3
                p_GetYesNo()
                If v_ans = "Yes" Then
                    vp_InputOff = True
                    ShipToC_addr1TextBox.Text = "TBD..."
                    ShipToC_addr2TextBox.Text = "TBD"
                    ShipToC_addr3TextBox.Text = ""      ' Kludge
                    ShipToC_addr4TextBox.Text = ""      ' Kludge
                    ' Each assignment above fires ShipToAny_TextChanged, which disables Apply
                    ' because the city line is empty, so Apply is enabled only after all fills.
                    ShipToCmdApply.Enabled = True
                    ShipToCmdApply.Focus()
                    vp_InputOff = False
                    Exit Sub
                End If
                v_Msg = "TO EXIT - Click the X Button or Enter a Company Name..."
                v_MsgIcon = 3
                p_GetOkOnly()
                ShipToC_addr1TextBox.Focus()
                ShipToCmdApply.Enabled = False
                Exit Sub
            End If
        End If
        ' A TBD company skips the street and city checks, so its empty city line is accepted.
        If Trim(ShipToC_addr1TextBox.Text) <> "TBD..." Then
            v_Msg = "Invalid Entry - You must enter at least one character for Street Address and City/State/Zip fields for a proper Address..."
            If vp_SelectedTextBox.StartsWith("ShipToC_addr2TextBox") Then
                If f_IsStringEmpty(ShipToC_addr2TextBox.Text) = True Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    ShipToC_addr2TextBox.Focus()
                    ShipToCmdApply.Enabled = False
                    Exit Sub
                End If
            End If
            ' Unlike the street branch, this one falls through to the end instead of leaving
            ' early.
            If vp_SelectedTextBox.StartsWith("ShipToC_addr3TextBox") Then
                If f_IsStringEmpty(ShipToC_addr3TextBox.Text) = True Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    ShipToC_addr3TextBox.Focus()
                    ShipToCmdApply.Enabled = False
                End If
            End If
        End If
    End Sub

    Private Sub ShipToAny_TextChanged(sender As Object, e As EventArgs) Handles ShipToC_addr1TextBox.TextChanged,
            ShipToC_addr2TextBox.TextChanged, ShipToC_addr3TextBox.TextChanged, ShipToC_addr4TextBox.TextChanged
        Dim vp_SelectedTextBox As String
        vp_SelectedTextBox = CType(sender, TextBox).Name
        ' Any edit disables Apply until the company, street and city lines are all non-empty; the
        ' extra line is optional.
        If ShipToCmdApply.Enabled = True Then
            ShipToCmdApply.Enabled = False
        End If

        If f_IsStringEmpty(ShipToC_addr1TextBox.Text) = False Then
            If f_IsStringEmpty(ShipToC_addr2TextBox.Text) = False Then
                If f_IsStringEmpty(ShipToC_addr3TextBox.Text) = False Then
                    ShipToCmdApply.Enabled = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' "C" leaves the reset slots and saves nothing, "A" returns the trimmed four lines in slots 11
    ''' to 14, and "D" returns only its status.
    ''' </summary>
    Private Sub SetUpReturn(ByRef cDoWhat As String)
        p_PassValuesC(10, "C")
        p_PassValuesC(11, "")
        p_PassValuesC(12, "")
        p_PassValuesC(13, "")
        p_PassValuesC(14, "")
        If cDoWhat = "A" Then
            p_PassValuesC(10, "A")
            p_PassValuesC(11, Trim(ShipToC_addr1TextBox.Text))
            p_PassValuesC(12, Trim(ShipToC_addr2TextBox.Text))
            p_PassValuesC(13, Trim(ShipToC_addr3TextBox.Text))
            p_PassValuesC(14, Trim(ShipToC_addr4TextBox.Text))
        End If
        If cDoWhat = "D" Then
            p_PassValuesC(10, "D")
        End If
        ' Only "A" and "D" save; a failed save is reported and the form still closes.
        If f_IsThisCharPresent("AD", cDoWhat) = True Then
            If vp_ActiveOn Then
                ' Show progress to user
                p_ProGressBar(True, "Updating ShipTo Address Data...", 1)
            End If
            Try
                Me.TableAdapterManager.UpdateAll(Me.InventoryDataSet)
            Catch ex As Exception
                MsgBox(ex.Message, vbOKOnly Or vbCritical)
            End Try
            If vp_ActiveOn Then
                'Hide the progress bar and return to the main form 
                v_WorkProGressBar.Hide()
            End If
        End If
        Me.Close()       ' Returns To Main Form
    End Sub
End Class
