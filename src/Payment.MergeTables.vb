Option Strict Off
Option Explicit On

Imports System.Data.SqlClient

Imports Microsoft.VisualBasic
Imports Microsoft.SqlServer

Imports System.String
Imports System.Math

Imports System.Type

Imports System.Threading.Thread
Imports System.Diagnostics.Process

Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Tab

Partial Public Class Payment
    Inherits System.Windows.Forms.Form

    ''*************************************************************************************************
    ''Variables & controls used for threading relative address information
    ''... when modified by a seperate thread.
    ''*************************************************************************************************

    ''*************************************************************************************************
    ''Declare secondary functions used for threading as delegates
    ''... Same functions used during normal sequential processing
    ''*************************************************************************************************
    Private Delegate Sub m_CancelHandler()

    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)

    ''' <summary>
    ''' Hands the four cloned DataSets back by reference, so the handler works on the same objects
    ''' the loading side filled.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)

    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)

    ''' <summary>
    ''' Merges the loaded rows first so that invoice history posting and balance recalculation see
    ''' them, then resets the form to its customer-selection state.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        Main.p_ProGressBar(False, "Finalizing Invoice/Payment Load...", 0)

        'Invoice/Payment files
        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            CustomerDataSet.Billing.Merge(m_DataSetClone1.Tables("Billing"))
            ' Emptying the clone after merging means a repeat call with the same flags adds no
            ' rows twice.
            m_DataSetClone1.Tables("Billing").Clear()
        End If


        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
            OrdersDataSet.Invoice.Merge(m_DataSetClone2.Tables("Invoice"))
            m_DataSetClone2.Tables("Invoice").Clear()
        End If

        If Mid(m_DataTablesUpd, 10, 1) = "y" Then
            CustomerDataSet.Billing.Merge(m_DataSetClone1.Tables("Billing"))
            m_DataSetClone1.Tables("Billing").Clear()
        End If

        ' Runs after both merges, so history is posted against the newly merged Billing and
        ' Invoice rows.
        PostInvHistory("Empty")

        Main.f_SetUpCalBalance("Empty", "CustNo", vp_GLprogCode)

        If cFirstRun Then
            ' Takes the first three characters of v_CompNo; a value shorter than three gives
            ' whatever characters it has.
            m_WarehouseCode.Text = Mid(v_CompNo, 1, 3)
            ' The US, Canada and Australia branches set the postal code limit and make city and
            ' state read-only with no tab stop; for example a Canadian form allows 7 characters in
            ' the postal code.
            If v_cCountry = "United States" Then
                C_zipTextBox.MaxLength = 10
                C_cityTextBox.ReadOnly = True : C_stateTextBox.ReadOnly = True
                C_cityTextBox.TabStop = False : C_stateTextBox.TabStop = False
            End If
            If v_cCountry = "Canada" Then
                C_zipTextBox.MaxLength = 7
                C_cityTextBox.ReadOnly = True : C_stateTextBox.ReadOnly = True
                C_cityTextBox.TabStop = False : C_stateTextBox.TabStop = False
            End If
            If v_cCountry = "Australia" Then
                C_zipTextBox.MaxLength = 4
                C_cityTextBox.ReadOnly = True : C_stateTextBox.ReadOnly = True
                C_cityTextBox.TabStop = False : C_stateTextBox.TabStop = False
            End If
            ' The United Kingdom branch only changes the postal code limit, so city and state stay
            ' editable; any other country keeps the designer settings.
            If v_cCountry = "United Kingdom" Then
                C_zipTextBox.MaxLength = 8
            End If
        Else
            CustomerDataSetClone.Clear()
        End If

        C_custnoTextBox.Enabled = False
        BillingDataGridView.Refresh()

        ' The filter is applied before the position lookup, so Find searches only the rows the
        ' filter leaves visible.
        SetFilter()

        ' Moves to the customer whose c_custno equals vp_KeyIDpointer; when it holds no value, the
        ' binding position is left as the filter left it.
        If Not f_IsStringEmpty(vp_KeyIDpointer) Then
            BillingBindingSource.Position = BillingBindingSource.Find("c_custno", vp_KeyIDpointer)
        End If

        Main.p_ProGressBar(False, "Completed Process......", 0)
        vp_AllowSaveAll = False

        FormHeader.Text = "Make Customer Selection"

        ' Inputs are turned off and the command state is reset to match the "Make Customer
        ' Selection" header.
        InputsOnOff(False)
        CmdsOnOff(True, True, False, False)
        v_WorkProGressBar.Hide()

    End Sub
    ''' <summary>
    ''' Performs the same two flagged merges as TrdMergeTables but skips history posting, balances,
    ''' filtering and form reset; the grid is refreshed only when Billing rows were merged.
    ''' </summary>
    Private Sub TrdMergeSubTables()
        Main.p_ProGressBar(False, "Finalizing Invoice/Payment Load...", 0)

        'Invoice/Payment files
        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            CustomerDataSet.Billing.Merge(m_DataSetClone1.Tables("Billing"))
            m_DataSetClone1.Tables("Billing").Clear()
            BillingDataGridView.Refresh()
        End If

        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
            OrdersDataSet.Invoice.Merge(m_DataSetClone2.Tables("Invoice"))
            m_DataSetClone2.Tables("Invoice").Clear()
        End If

        Main.p_ProGressBar(False, "Completed Process......", 0)

        v_WorkProGressBar.Hide()
    End Sub


End Class
