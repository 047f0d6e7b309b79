''' <summary>
''' Lets a screen laid out for Windows keep its data bindings working under Mono, where the program
''' runs here. The screens fill a new row by writing the bound boxes and then call the
''' BindingSource's EndEdit, which on Windows pulls every box into the row; Mono's EndEdit pulls
''' nothing, so each binding writes its box into the row as soon as the box changes. Mono also
''' cannot turn a Boolean column into a check box's CheckState or back, so those bindings convert
''' as Windows does (an empty column shows as Indeterminate, so the Unchecked the screens write
''' first on a new row is a change and reaches the row). A box emptied on its way to a new value
''' leaves a number or date column empty (DBNull), as Windows does, instead of failing; and an empty
''' date column leaves its date picker as it was, as Windows does (Mono would throw).
''' </summary>
Module BindingUtilities

    Sub p_BindOnChange(ByVal cParent As Control)
        For Each cControl As Control In cParent.Controls
            For Each cBinding As Binding In cControl.DataBindings.Cast(Of Binding)().ToArray()
                cBinding.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
                If cBinding.PropertyName = "CheckState" Then
                    AddHandler cBinding.Format, AddressOf p_BooleanToCheckState
                    AddHandler cBinding.Parse, AddressOf p_CheckStateToBoolean
                Else
                    AddHandler cBinding.Parse, AddressOf p_BlankIsNull
                    If cBinding.PropertyName = "Value" Then AddHandler cBinding.Format, AddressOf p_NullKeepsValue
                End If
                If cBinding.PropertyName = "Text" AndAlso TypeOf cBinding.DataSource Is BindingSource Then
                    AddHandler CType(cBinding.DataSource, BindingSource).ListChanged, Sub(s, a) p_BlankWhenEmpty(cBinding)
                End If
            Next
            p_BindOnChange(cControl)
        Next
    End Sub

    ''' <summary>
    ''' Only the Boolean / CheckState conversion, for a screen that writes its rows itself and
    ''' only shows them through its bound boxes.
    ''' </summary>
    Sub p_BindCheckStates(ByVal cParent As Control)
        For Each cControl As Control In cParent.Controls
            For Each cBinding As Binding In cControl.DataBindings.Cast(Of Binding)().ToArray()
                If cBinding.PropertyName = "CheckState" Then
                    AddHandler cBinding.Format, AddressOf p_BooleanToCheckState
                    AddHandler cBinding.Parse, AddressOf p_CheckStateToBoolean
                End If
            Next
            p_BindCheckStates(cControl)
        Next
    End Sub

    ''' <summary>
    ''' Sets when the bindings under cParent write their boxes into the row: Never while a commit
    ''' pushes the row into the boxes (Mono would write each box back inside the commit).
    ''' </summary>
    Sub p_BindUpdateMode(ByVal cParent As Control, ByVal vMode As DataSourceUpdateMode)
        For Each cControl As Control In cParent.Controls
            For Each cBinding As Binding In cControl.DataBindings
                cBinding.DataSourceUpdateMode = vMode
            Next
            p_BindUpdateMode(cControl, vMode)
        Next
    End Sub

    Private Sub p_BooleanToCheckState(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If IsDBNull(e.Value) OrElse e.Value Is Nothing Then
            e.Value = CheckState.Indeterminate
        ElseIf TypeOf e.Value Is Boolean Then
            e.Value = If(CBool(e.Value), CheckState.Checked, CheckState.Unchecked)
        End If
    End Sub

    Private Sub p_CheckStateToBoolean(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If TypeOf e.Value Is CheckState Then
            If e.Value = CheckState.Indeterminate Then
                e.Value = DBNull.Value
            Else
                e.Value = (e.Value = CheckState.Checked)
            End If
        End If
    End Sub

    Private Sub p_NullKeepsValue(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If IsDBNull(e.Value) OrElse e.Value Is Nothing Then e.Value = CallByName(CType(sender, Binding).Control, "Value", CallType.Get)
    End Sub

    ''' <summary>
    ''' For Mono: a box whose list is left with no rows (e.g. by a filter) is blanked, as Windows
    ''' does; Mono pushes nothing into it and it keeps the last row's value.
    ''' </summary>
    Private Sub p_BlankWhenEmpty(ByVal cBinding As Binding)
        If CType(cBinding.DataSource, BindingSource).Count > 0 Then Exit Sub
        Dim vMode As DataSourceUpdateMode = cBinding.DataSourceUpdateMode
        cBinding.DataSourceUpdateMode = DataSourceUpdateMode.Never
        cBinding.Control.Text = ""
        cBinding.DataSourceUpdateMode = vMode
    End Sub

    ''' <summary>A new row's text columns start empty, not null (the screens that print or order from it read them as strings).</summary>
    Sub p_TextColumnsEmpty(ByVal cRow As DataRow)
        For Each cCol As DataColumn In cRow.Table.Columns
            If cCol.DataType Is GetType(String) Then cRow(cCol) = ""
        Next
    End Sub

    Private Sub p_BlankIsNull(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If TypeOf e.Value Is String AndAlso e.DesiredType IsNot GetType(String) AndAlso Trim(e.Value) = "" Then
            e.Value = DBNull.Value
        End If
    End Sub

    ''' <summary>
    ''' For Mono: its grid never raises CellContentDoubleClick (a double-click raises CellClick,
    ''' CellContentClick, CellDoubleClick and DoubleClick), so a CellDoubleClick with the mouse on
    ''' the cell's content goes to the screen's CellContentDoubleClick handler; Windows raises both,
    ''' so there nothing is added.
    ''' </summary>
    Sub p_ContentDoubleClick(ByVal cGrid As DataGridView, ByVal cHandler As DataGridViewCellEventHandler)
        If Type.GetType("Mono.Runtime") Is Nothing Then Exit Sub
        AddHandler cGrid.CellDoubleClick, Sub(sender, e)
                                              Dim vl_Content As Rectangle = cGrid(e.ColumnIndex, e.RowIndex).ContentBounds
                                              vl_Content.Offset(cGrid.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, False).Location)
                                              If vl_Content.Contains(cGrid.PointToClient(Control.MousePosition)) Then cHandler(sender, e)
                                          End Sub
    End Sub

    ''' <summary>
    ''' For Mono: its grid never raises CurrentCellDirtyStateChanged for a check-box click (it raises
    ''' CellClick and CellContentClick, after the box has toggled), so CellContentClick goes to the
    ''' screen's dirty-state handler; Windows raises both, so there nothing is added.
    ''' </summary>
    Sub p_ContentClickDirty(ByVal cGrid As DataGridView, ByVal cHandler As EventHandler)
        If Type.GetType("Mono.Runtime") Is Nothing Then Exit Sub
        AddHandler cGrid.CellContentClick, Sub(sender, e) cHandler(sender, e)
    End Sub

    ''' <summary>
    ''' For Mono: Ctrl+C in the grid puts its selected cells on the clipboard (with the headers its
    ''' ClipboardCopyMode asks for), as Windows does; Mono's grid copies nothing.
    ''' </summary>
    Sub p_GridCopyKeys(ByVal cGrid As DataGridView)
        AddHandler cGrid.KeyDown, AddressOf p_GridCopy
    End Sub

    Private Sub p_GridCopy(ByVal sender As Object, ByVal e As KeyEventArgs)
        If e.KeyData <> (Keys.Control Or Keys.C) Then Exit Sub
        Dim cContent As DataObject = CType(sender, DataGridView).GetClipboardContent()
        If cContent IsNot Nothing Then Clipboard.SetDataObject(cContent)
        e.Handled = True
    End Sub

    ''' <summary>
    ''' For Mono: a bound combo box shown a value that is none of its entries (a new row's empty
    ''' column) is left on no entry, as Windows does; Mono keeps the entry it was on, so a screen
    ''' that then picks that entry changes nothing and the row stays empty. And an entry picked
    ''' reaches the row, which Mono's binding misses after no entry. An emptied box leaves its
    ''' number column empty, as p_BindOnChange does (Mono would throw out of the binding).
    ''' </summary>
    Sub p_BindBoxes(ByVal cParent As Control)
        For Each cControl As Control In cParent.Controls
            For Each cBinding As Binding In cControl.DataBindings
                If cBinding.PropertyName = "Text" Then AddHandler cBinding.Parse, AddressOf p_BlankIsNull
                If TypeOf cControl Is ComboBox AndAlso cBinding.PropertyName = "Text" Then
                    AddHandler cBinding.Format, AddressOf p_NoEntryNoIndex
                    AddHandler CType(cControl, ComboBox).SelectedIndexChanged, Sub(s, a) p_PickToRow(cBinding)
                End If
            Next
            p_BindBoxes(cControl)
        Next
    End Sub

    Private Sub p_NoEntryNoIndex(ByVal sender As Object, ByVal e As ConvertEventArgs)
        Dim cBinding As Binding = CType(sender, Binding)
        Dim cCombo As ComboBox = CType(cBinding.Control, ComboBox)
        If cCombo.SelectedIndex < 0 OrElse cCombo.FindStringExact(If(IsDBNull(e.Value) OrElse e.Value Is Nothing, "", CStr(e.Value))) >= 0 Then Exit Sub
        Dim vMode As DataSourceUpdateMode = cBinding.DataSourceUpdateMode
        cBinding.DataSourceUpdateMode = DataSourceUpdateMode.Never
        cCombo.SelectedIndex = -1
        cBinding.DataSourceUpdateMode = vMode
    End Sub

    Private Sub p_PickToRow(ByVal cBinding As Binding)
        If Not cBinding.IsBinding OrElse cBinding.DataSourceUpdateMode <> DataSourceUpdateMode.OnPropertyChanged OrElse cBinding.Control.Text = "" Then Exit Sub
        Dim cCurrent As Object = cBinding.BindingManagerBase.Current
        If cCurrent Is Nothing OrElse Trim(cBinding.BindingManagerBase.GetItemProperties().Find(cBinding.BindingMemberInfo.BindingField, True).GetValue(cCurrent).ToString()) = Trim(cBinding.Control.Text) Then Exit Sub
        cBinding.WriteValue()
    End Sub

End Module
