''' <summary>
''' Lets a screen laid out for Windows keep its data bindings working under Mono, where the program
''' runs here. The screens fill a new row by writing the bound boxes and then call the
''' BindingSource's EndEdit, which on Windows pulls every box into the row; Mono's EndEdit pulls
''' nothing, and it cannot show a Boolean column through a check box's CheckState. So each binding
''' writes its box into the row as soon as the box changes, and a CheckState binding becomes a
''' Checked binding. A check box shows an empty (new) row as ticked, so the Unchecked the screens
''' write first on a new row is a change and reaches the row.
''' </summary>
Module BindingUtilities

    Sub p_BindOnChange(ByVal cParent As Control)
        For Each cControl As Control In cParent.Controls
            For Each cBinding As Binding In cControl.DataBindings.Cast(Of Binding)().ToArray()
                If cBinding.PropertyName = "CheckState" Then
                    cControl.DataBindings.Remove(cBinding)
                    cControl.DataBindings.Add(New Binding("Checked", cBinding.DataSource, cBinding.BindingMemberInfo.BindingMember, True, DataSourceUpdateMode.OnPropertyChanged, True))
                Else
                    cBinding.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
                End If
            Next
            p_BindOnChange(cControl)
        Next
    End Sub

End Module
