''' <summary>
''' A BindingSource whose AddNew makes the added row current, as the .NET Framework's BindingSource
''' does. Under Mono, AddNew over a DataView leaves the position on the row that was current, so
''' the bound controls a screen fills right after AddNew would write into that old row; and moving
''' the position with bindings that update on every change stops at the first empty number or date
''' of the new row (Mono cannot show an empty column in every control). So the position is
''' moved with the bindings suspended, and each bound control is then shown the new row's value;
''' also when the new row is the list's first, where Mono's own push stops at the first such
''' column and leaves the later controls showing the row before.
''' </summary>
Public Class AddNewBindingSource
    Inherits System.Windows.Forms.BindingSource

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyBase.New(container)
    End Sub

    Public Overrides Function AddNew() As Object
        Dim vl_New As Object = MyBase.AddNew()
        Dim vl_Index As Integer = Me.IndexOf(vl_New)
        If vl_Index >= 0 Then
            Me.SuspendBinding()
            Me.Position = vl_Index
            Me.ResumeBinding()
            For Each vl_Binding As System.Windows.Forms.Binding In Me.CurrencyManager.Bindings
                Try
                    vl_Binding.ReadValue()
                Catch ex As Exception
                    ' An empty column that the control cannot show (a check box's Boolean) leaves
                    ' a check box unchecked, as Windows shows it, and anything else as it was; the
                    ' screen writes it next.
                    If vl_Binding.PropertyName = "Checked" Then
                        Dim vl_Mode As System.Windows.Forms.DataSourceUpdateMode = vl_Binding.DataSourceUpdateMode
                        vl_Binding.DataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
                        CallByName(vl_Binding.Control, "Checked", CallType.Let, False)
                        vl_Binding.DataSourceUpdateMode = vl_Mode
                    End If
                End Try
            Next
        End If
        Return vl_New
    End Function

End Class
