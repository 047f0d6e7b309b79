Partial Public Class AdInventory
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All four DataSets are passed ByRef, so a handler can replace the caller's references.
    ''' </summary>
    'Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)

    'Private Delegate Sub m_CancelHandler()

    ''' <summary>
    ''' The table name is also passed ByRef, unlike the progress title below.
    ''' </summary>
    'Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)

    'Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)

End Class
