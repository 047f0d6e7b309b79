''' <summary>
''' Admin editer over the BusStatus table with last year's buckets: AdBusStatus with its grid showing
''' c_last01 to c_last12 in place of the current amounts.
''' </summary>
Public Class AdBusStatus2

End Class
