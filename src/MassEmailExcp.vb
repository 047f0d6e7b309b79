''' <summary>
''' Lists the Billing and ShipTo rows whose c_emaillist is False, taken from a DataSet the caller
''' passes in. ReceiveVars must run before the form loads, since Base_Load merges that DataSet's two
''' tables into CustomerDataSet.
''' </summary>
Public Class MassEmailExcp
    Private CustDataSetClone As DataSet
    Public Sub ReceiveVars(ByRef cDataSet As DataSet)
        'CLONE CUSTOMERDATASET
        CustDataSetClone = Me.CustomerDataSet.Clone
        CustDataSetClone.Clear()
        'CREATE A COPY OF ACTIVE CUSTOMER DATASET
        CustDataSetClone = cDataSet
    End Sub
    Private Sub Base_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'DISPLAY PROGRESS FORMS
        p_ProGressBar(True, "Retrieving Mass eMail Exceptions", 2)
        'DATABASE LOAD
        Me.CustomerDataSet.Billing.Merge(CustDataSetClone.Tables("Billing"))
        p_ProGressBar(False, "Retrieving Mass eMail Exceptions...", 1)
        'DATABASE LOAD
        Me.CustomerDataSet.ShipTo.Merge(CustDataSetClone.Tables("ShipTo"))
        'BINDING FILTER
        Dim Filter As String = "(c_emaillist = False)"
        ' Filtering only hides rows from the grids; every merged row stays in CustomerDataSet.
        BillingBindingSource.Filter = Filter
        ShipToBindingSource.Filter = Filter
        p_ProGressBar(False, "Retrieving Mass eMail Exceptions...", 0)
        v_WorkProGressBar.Hide()
    End Sub
End Class
