Imports System.Data.OleDb
Imports EvmeRel.CustomerDataSetTableAdapters
Imports EvmeRel.OrdersDataSetTableAdapters
Imports System.Threading
Partial Public Class CloseGL
    Inherits System.Windows.Forms.Form


End Class
