Imports System.IO
Imports System.Reflection
''' <summary>
''' Read-only status form: Load fills the path, activation key and install fields, then calls
''' LoadData, and the Refresh button calls LoadData again. LoadData fills licences, users,
''' warehouses and open orders into the designer's datasets, which the grids show through their
''' binding sources. It also totals the open orders and drives a shared progress bar. Closing the
''' form clears a shared open-form flag.
''' </summary>
Public Class SysStatus
   '--------------------------------------------------------------------------------
   ' System Status.VB - 
   '                    Display information about current data
   '                    Date:        9/18/16
   '                    Version:     1.0
   '--------------------------------------------------------------------------------

   Private Sub SysStatus_Load(sender As Object, e As EventArgs) Handles MyBase.Load
      Dim v_filename As String
      Dim v_stringlength As Short
      Dim p_datalocation As String
      Dim cFirstTime As Boolean

      v_filename = Path.GetDirectoryName(Assembly.GetExecutingAssembly.GetName.CodeBase)
      v_stringlength = Len(Trim(v_filename))
      ' Mid is 1-based, so starting at 7 drops the first six characters; for a 12-character
      ' directory string it keeps characters 7 to 12.
      p_datalocation = Trim(Mid(v_filename, 7, v_stringlength - 6)) ' strip off beginning file:\\\ and return data location folder
      m_DataPathTextBox.Text = p_datalocation
      m_pmakTextBox.Text = "Trial Mode"
      C_installidTextBox.Text = v_cUpdVersion.ToString("N0")

      ' Fill out the info
      cFirstTime = True
      ' Passing True makes LoadData also look up the activation key.
      Call LoadData(cFirstTime)
   End Sub

   Private Sub CmdRefresh_Click(sender As Object, e As EventArgs) Handles CmdRefresh.Click
      Dim cFirsttime As Boolean

      cFirstTime = True
      ' Refresh also passes True, so the activation key is read again on every refresh.
      Call LoadData(cFirstTime)
   End Sub

   Private Sub LoadData(ByRef cFirstTime As Boolean)
      '-----------------------------------------------------
      ' Use this section to load all the current system
      ' information.
      '-----------------------------------------------------
      Dim v_filestring As String
      Dim v_totcnt As Short
      Dim v_totqty As Decimal
      Dim v_qty As Decimal

      Call p_ProGressBar(True, "Retrieving System Data........", 4)

      Me.UserLicenseTableAdapter.Fill(Me.SystemDataSet.UserLicense)
      If cFirstTime Then
         ' Only the first row whose c_keyid is "000" is examined, and the loop exits there either
         ' way. When its c_sysid03 is "0000", the text box keeps its current text.
         For Each dtr3 As DataRow In Me.SystemDataSet.UserLicense 'Has to deal with empty strings
            If dtr3.RowState = DataRowState.Deleted Then Continue For
            If Trim(dtr3.Item("c_keyid")) = "000" Then
               If Trim(dtr3.Item("c_sysid03")) = "0000" Then
                  Exit For
               Else
                  m_pmakTextBox.Text = "(" & dtr3.Item("c_custno") & ") " & dtr3.Item("c_sysid03")
                  Exit For
               End If
            End If
         Next
      End If

      ' This is the original filter
      v_filestring = "(c_keyid NOT LIKE '000')"

      'This is to filter out anyone that is not subscribed to EvmeRel.
      v_filestring = "(c_keyid NOT LIKE '000' AND c_pmak NOT LIKE 'EasyBee')"
      ' The filter only hides the "000" row from the grid; the loop above reads the table
      ' directly, so it still sees that row.
      UserLicenseBindingSource.Filter = v_filestring

      Call p_ProGressBar(False, "Retrieving System Data........", 0)

      Me.UsersTableAdapter.Fill(Me.SystemDataSet.Users)
      Call p_ProGressBar(False, "Retrieving System Data........", 0)
      Me.WarehouseTableAdapter.Fill(Me.SystemDataSet.Warehouse)
      Call p_ProGressBar(False, "Retrieving Open Orders Data........", 0)
      ' Fills the open-orders table using the first three characters of v_CompNo and the code "O".
      Me.MasterTableAdapter.FillByStatCode(Me.OrdersDataSet.Master, Mid(v_CompNo, 1, 3), "O")
      v_totcnt = 0
      v_totqty = 0
      v_qty = 0
      For Each dtr As Object In Me.OrdersDataSet.Master
         v_totcnt += 1
         ' A failed parse sets v_qty to 0. For subtotals "10.50" and "x", the count is 2 and the
         ' value is 10.50.
         Decimal.TryParse(dtr.c_subtotal, v_qty)
         v_totqty += v_qty
      Next

      m_TotOpenQty.Text = v_totcnt.ToString("N0")
      m_TotOpenValue.Text = v_totqty.ToString("N2")

      Call p_ProGressBar(False, "Finalizing System Data Load........", 0)
      v_WorkProGressBar.Hide()

   End Sub

   ''' <summary>
   ''' Slot 17 of the shared array marks this form as open.
   ''' </summary>
   Private Sub All_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
      ' Set the open switch to false so the form can be re-opened.
      v_OpenFormsL(17) = False
   End Sub

End Class
