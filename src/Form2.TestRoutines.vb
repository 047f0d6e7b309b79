Imports System.IO           'Required for Stream processing

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    Friend WithEvents InventoryDataGridView As System.Windows.Forms.DataGridView

    '----------------------------------------------------------------------------------------------
    '     An example using a two-dimensional array
    '----------------------------------------------------------------------------------------------
    Private Sub Test14()
        ' Bounds of 10 give indices 0 to 10 in each dimension, an 11 by 11 grid, but only rows 0
        ' and 1, columns 1 to 9, are filled.
        Dim sArr(10, 10) As String            'Array for inventory definitions

        sArr(0, 1) = "1st 0f 0"
        sArr(0, 2) = "2nd of 0"
        sArr(0, 3) = "3rd of 0"
        sArr(0, 4) = "4th of 0"
        sArr(0, 5) = "5th of 0"
        sArr(0, 6) = "6th of 0"
        sArr(0, 7) = "7th of 0"
        sArr(0, 8) = "8th of 0"
        sArr(0, 9) = "9th of 0"

        sArr(1, 1) = "I1st 0f 1"
        sArr(1, 2) = "H2nd of 1"
        sArr(1, 3) = "G3rd of 1"
        sArr(1, 4) = "F4th of 1"
        sArr(1, 5) = "E5th of 1"
        sArr(1, 6) = "D6th of 1"
        sArr(1, 7) = "C7th of 1"
        sArr(1, 8) = "B8th of 1"
        sArr(1, 9) = "A9th of 1"

        ' Each box joins the same column of both rows, so column 1 shows "1st 0f 0 - I1st 0f 1".
        MsgBox(sArr(0, 1) & " - " & sArr(1, 1))
        MsgBox(sArr(0, 2) & " - " & sArr(1, 2))
        MsgBox(sArr(0, 3) & " - " & sArr(1, 3))
        MsgBox(sArr(0, 4) & " - " & sArr(1, 4))
        MsgBox(sArr(0, 5) & " - " & sArr(1, 5))
        MsgBox(sArr(0, 6) & " - " & sArr(1, 6))
        MsgBox(sArr(0, 7) & " - " & sArr(1, 7))
        MsgBox(sArr(0, 8) & " - " & sArr(1, 8))
        MsgBox(sArr(0, 9) & " - " & sArr(1, 9))

    End Sub 'Test14

    '--------------------------------------------------------------------------------------------------------
    '     Simple text alphabetical Sort
    '--------------------------------------------------------------------------------------------------------
    Private Sub Test15()
        ' A bound of 10 gives 11 elements, and element 10 is never assigned, so it stays Nothing.
        Dim sArr(10) As String

        sArr(0) = "WRX Rec01"
        sArr(1) = "ABC Rec02"
        sArr(2) = "KEN Rec03"
        sArr(3) = "FGH Rec04"
        sArr(4) = "ABC ARec04"
        sArr(5) = "BCD Rec06"
        sArr(6) = "BDD Rec07"
        sArr(7) = "123 Rec08"
        sArr(8) = "XYZ Rec08"
        sArr(9) = "ABC Rec09"

        ' Shows elements 0 to 9 in their assigned order, before sorting.
        MsgBox(sArr(0) & " - " & sArr(1) & " - " & sArr(2) & " - " & sArr(3) & " - " & sArr(4) & " - " & sArr(5) & " - " & sArr(6) & " - " & sArr(7) & " - " & sArr(8) & " - " & sArr(9))

        ' Sorts in place with the default string comparison, where Nothing comes first and digits
        ' come before letters. The result is Nothing, "123 Rec08", "ABC ARec04", "ABC Rec02", "ABC
        ' Rec09" and so on, with "XYZ Rec08" at index 10.
        Array.Sort(sArr)
        ' After the sort, index 0 holds the unassigned element, so this box is empty.
        MsgBox(sArr(0))
        ' Shows only indices 0 to 9, so "XYZ Rec08" at index 10 is not displayed.
        MsgBox(sArr(0) & " - " & sArr(1) & " - " & sArr(2) & " - " & sArr(3) & " - " & sArr(4) & " - " & sArr(5) & " - " & sArr(6) & " - " & sArr(7) & " - " & sArr(8) & " - " & sArr(9))

    End Sub 'Test15

    '----------------------------------------------------------------------------------------
    '                  Loading license statement from embedded resource
    '----------------------------------------------------------------------------------------
    Private Sub Test16()           'Loading license statement from embedded resource
        ' Joined with cs_Folder this gives the manifest resource name
        ' "EvmeRel.License_Agreement.rtf", which must match the embedded name exactly.
        Const cs_ProjName As String = "EvmeRel."               'Project Name
        Const cs_Folder As String = "License_Agreement.rtf"     'Sub folder & Filename
        Dim MyStream As Stream

        MyStream = Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream(cs_ProjName & cs_Folder)
        RichTextBox1.LoadFile(MyStream, RichTextBoxStreamType.RichText) ' Set File to the richtextbox control
        ' LoadFile has read the whole stream by this point, so it can be closed.
        MyStream.Close()

    End Sub

    '----------------------------------------------------------------------------------------
    '           Read array data and place in combobox
    '----------------------------------------------------------------------------------------
    Private Sub Test17()                'Read array data and place in combobox
        Dim s_Temp As String = ""       'String for creating entry to be added
        Dim i_Loop As Int16
        Dim dt As DateTime

        ' Reads at most 100 entries and stops at the first one that is empty or all spaces.
        ' Entries after such a gap are never added.
        For i_Loop = 0 To 99
            ' Mid from position 1 for 50 characters keeps at most the first 50 characters of each
            ' entry.
            s_Temp = Mid(v_cWarehouseCodes(i_Loop), 1, 50) 'Create code and desc string
            If Len(Trim(s_Temp)) = 0 Then                       'Test for empty string
                Exit For
            End If
            ComboBox2.Items.Add(s_Temp)                         'Add data item to combobox list
        Next
        ' Selects the first added code so the box shows it instead of a blank.
        ComboBox2.SelectedIndex = 0             'Forces the initial display
        dt = DateTime.Now()             'Get the present day and time
        MsgBox(CShort(dt.Day))          'Display the day of the month
        ' The number runs from 0 for Sunday to 6 for Saturday.
        MsgBox(CStr(dt.DayOfWeek))      'Display the day of the week as a number
        ' Crossing a month end rolls over, so on the 30th of a 30-day month the next box shows 2.
        dt = dt.AddDays(2)              'Add or subtract days. Negative values to subtract
        MsgBox(CShort(dt.Day))          'Display the day of the month
        MsgBox(vp_DoWhat)
        vp_DoWhat = "Back..."

    End Sub 'Test17

    '------------------------------------------------------------------------------------------------
    '       This replaces the 'single quote' with doubled up single quotes
    Function prepStringForSQL(ByVal sValue As String) As String
        Dim s_Temp As String            'Temporary String

        ' For example, O'Brien becomes O''Brien and, after the next step, 'O''Brien'.
        s_Temp = Replace(sValue, "'", "''")        'Change single quote with two single quotes
        s_Temp = "'" & s_Temp & "'"                'Enclose string in single quote
        Return s_Temp
    End Function 'prepStringForSQL

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Commits any pending edit on the current item of the ShipTo binding to its data source.
        Me.ShipToBindingSource.EndEdit()

    End Sub 'Button1_Click

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim s_Temp As String

        ' Empties the Inventory table so no earlier rows remain before a new search.
        Me.InventoryDataSet.Inventory.Clear()

        s_Temp = Trim(m_ItemSearch.Text)
        prepStringForSQL("%")
        prepStringForSQL(" ESCAPE ")
        prepStringForSQL("\")
        ' Wraps the trimmed search text for a contains match, so "oak" becomes "%oak%".
        s_Temp = "%" & s_Temp & "%"
        MsgBox(s_Temp)

        ' Repaints the grid so the cleared table shows at once.
        Me.InventoryDataGridView.Refresh()

    End Sub 'Button2_Click

End Class
