''' <summary>
''' Turns the user's choice of grouping and year into one-letter codes and passes them to a
''' PrintPeriods dialog. Load sets the defaults (Salesman, Current Year) and blanks the status
''' label, the Build click reads the radio buttons and shows the dialog modally, and Shown hides the
''' fourth grouping option.
''' </summary>
Public Class RptPeriods

    Private Sub Base_Load(sender As Object, e As EventArgs) Handles Me.Load
        mRadioSalesMan.Checked = True
        mRadioTerr.Checked = False
        mRadioRte.Checked = False
        mRadioTech.Checked = False
        mRadioCurtYear.Checked = True
        mRadioLastYear.Checked = False
        mRadioPrevYear.Checked = False
        m_Working.Text = ""
        FormHeader.Text = "Period Sales Report"
    End Sub

    Private Sub AnyPrintCmd_Click(sender As Object, e As EventArgs) Handles CmdBuild.Click
        Dim pName As String = DirectCast(sender, Button).Name
        Dim pTyp As String = ""
        ' The year code starts as "C" and is overwritten only when Last or Previous Year is
        ' checked.
        Dim pYear As String = "C"
        If mRadioLastYear.Checked = True Then pYear = "L"
        If mRadioPrevYear.Checked = True Then pYear = "P"
        If mRadioSalesMan.Checked = True Then
            pTyp = "D"
            m_Working.Text = "Loading Salesman..."
        End If
        If mRadioTerr.Checked = True Then
            pTyp = "S"
            m_Working.Text = "Loading Territory..."
        End If
        If mRadioRte.Checked = True Then
            pTyp = "R"
            m_Working.Text = "Loading Routes..."
        End If
        If mRadioTech.Checked = True Then
            pTyp = "T"
            m_Working.Text = "Loading Technicians..."
        End If
        ' Repaint the status label now, so the loading text shows before ReceiveVars and the modal
        ' dialog take over.
        m_Working.Refresh()
        Using form As New PrintPeriods
            form.ReceiveVars(pTyp, pYear)
            form.TopLevel = True
            form.ShowDialog()

        End Using

        ' This runs only after the dialog closes and the Using block has disposed it.
        m_Working.Text = ""

    End Sub

    Private Sub RptPeriods_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        mRadioTech.Visible = False
    End Sub


End Class
