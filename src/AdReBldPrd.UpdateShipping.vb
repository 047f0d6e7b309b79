Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms


Partial Public Class AdReBldPrd
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds cValue to the stored amount of period cPeriod ("01" to "13") for product cKeyID and
    ''' adds one to that period's entry count. Example: stored "100.00" with cValue "-2.5" becomes
    ''' "97.50", and the count goes up by 1. Only the in-memory Inventory table changes; no database
    ''' command runs here.
    ''' </summary>
    Private Sub UpdShipping(ByVal cKeyID As String, ByVal cPeriod As String, ByVal cValue As String)

        Dim m_Table As DataTable = InventoryDataSet.Inventory
        Dim m_KeyID As String = Trim(cKeyID) ' 產品代號
        ' The stored amount before the adjustment. It stays 0 when cPeriod is outside 01–13.
        Dim m_Quantity As Decimal
        ' Decimal.TryParse sets this to 0 when cValue cannot be parsed, so bad input still adds an
        ' entry but does not change the amount.
        Dim m_Adjust As Decimal = 0.0
        ' Each call counts as exactly one entry for the period.
        Dim m_Ccount As Decimal = 1.0

        'Initial Decimal Number
        m_Quantity = 0.0

        ' The result of TryParse is ignored; the parsed value is all that is used.
        Decimal.TryParse(cValue, m_Adjust)

        ' The row is typed As Object, so members such as c_active and c_curt01 are resolved by
        ' late binding at run time.
        For Each m_Row As Object In m_Table.Rows
            If m_Row.c_active() Then
                ' Compares against the trimmed key; the row's c_keyid is used as it is.
                If m_Row.c_keyid = m_KeyID Then
                    Select Case cPeriod
                        ' A stored amount that does not parse is treated as 0 before the
                        ' adjustment is added.
                        Case "01" : Decimal.TryParse(m_Row.c_curt01, m_Quantity) ' 計算前各期庫存加總
                        Case "02" : Decimal.TryParse(m_Row.c_curt02, m_Quantity)
                        Case "03" : Decimal.TryParse(m_Row.c_curt03, m_Quantity)
                        Case "04" : Decimal.TryParse(m_Row.c_curt04, m_Quantity)
                        Case "05" : Decimal.TryParse(m_Row.c_curt05, m_Quantity)
                        Case "06" : Decimal.TryParse(m_Row.c_curt06, m_Quantity)
                        Case "07" : Decimal.TryParse(m_Row.c_curt07, m_Quantity)
                        Case "08" : Decimal.TryParse(m_Row.c_curt08, m_Quantity)
                        Case "09" : Decimal.TryParse(m_Row.c_curt09, m_Quantity)
                        Case "10" : Decimal.TryParse(m_Row.c_curt10, m_Quantity)
                        Case "11" : Decimal.TryParse(m_Row.c_curt11, m_Quantity)
                        Case "12" : Decimal.TryParse(m_Row.c_curt12, m_Quantity)
                        Case "13" : Decimal.TryParse(m_Row.c_curt13, m_Quantity)
                    End Select
                    ' If cPeriod matches no case, this sum is computed but nothing is written. The
                    ' loop still stops at the first matching row.
                    m_Quantity = m_Quantity + m_Adjust
                    Select Case cPeriod ' 加總後存入 Table 相對應欄位
                        Case "01"
                            ' "N2" gives two decimals and culture group separators, such as
                            ' "1,234.50". Decimal.TryParse with its default number style reads
                            ' that form back, so later calls can add to it again.
                            m_Row.c_curt01 = m_Quantity.ToString("N2")
                            m_Row.c_curtq01 = m_Row.c_curtq01 + m_Ccount
                        Case "02"
                            m_Row.c_curt02 = m_Quantity.ToString("N2")
                            m_Row.c_curtq02 = m_Row.c_curtq02 + m_Ccount
                        Case "03"
                            m_Row.c_curt03 = m_Quantity.ToString("N2")
                            m_Row.c_curtq03 = m_Row.c_curtq03 + m_Ccount
                        Case "04"
                            m_Row.c_curt04 = m_Quantity.ToString("N2")
                            m_Row.c_curtq04 = m_Row.c_curtq04 + m_Ccount
                        Case "05"
                            m_Row.c_curt05 = m_Quantity.ToString("N2")
                            m_Row.c_curtq05 = m_Row.c_curtq05 + m_Ccount
                        Case "06"
                            m_Row.c_curt06 = m_Quantity.ToString("N2")
                            m_Row.c_curtq06 = m_Row.c_curtq06 + m_Ccount
                        Case "07"
                            m_Row.c_curt07 = m_Quantity.ToString("N2")
                            m_Row.c_curtq07 = m_Row.c_curtq07 + m_Ccount
                        Case "08"
                            m_Row.c_curt08 = m_Quantity.ToString("N2")
                            m_Row.c_curtq08 = m_Row.c_curtq08 + m_Ccount
                        Case "09"
                            m_Row.c_curt09 = m_Quantity.ToString("N2")
                            m_Row.c_curtq09 = m_Row.c_curtq09 + m_Ccount
                        Case "10"
                            m_Row.c_curt10 = m_Quantity.ToString("N2")
                            m_Row.c_curtq10 = m_Row.c_curtq10 + m_Ccount
                        Case "11"
                            m_Row.c_curt11 = m_Quantity.ToString("N2")
                            m_Row.c_curtq11 = m_Row.c_curtq11 + m_Ccount
                        Case "12"
                            m_Row.c_curt12 = m_Quantity.ToString("N2")
                            m_Row.c_curtq12 = m_Row.c_curtq12 + m_Ccount
                        Case "13"
                            m_Row.c_curt13 = m_Quantity.ToString("N2")
                            m_Row.c_curtq13 = m_Row.c_curtq13 + m_Ccount
                    End Select
                    ' Stops after the first active row whose key matches, so any later duplicates
                    ' are left unchanged.
                    Exit For
                End If
            End If

        Next
    End Sub

    ''' <summary>
    ''' Delegate signatures: a no-argument cancel, a completion that takes four DataSets ByRef, an
    ''' error that takes a table name, and a progress update with a title.
    ''' </summary>
    Private Delegate Sub m_CancelHandler()
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)

End Class
