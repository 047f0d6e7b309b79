Partial Public Class MainMenu
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Subroutines and Function"

    ''' <summary>
    ''' Each step depends on the ones before it. If either the start-up or the sign-in dialog leaves
    ''' v_HasLogOn False, the form closes and returns, so no update dialog, data layout copy or menu
    ''' setup runs.
    ''' </summary>
    Private Sub MainMenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DeclareSystemVar.v_cWareHouseOpt(10) = True
        DeclareSystemVar.v_cCountry = "United States"
        DeclareSystemVar.v_ProductVersion = String.Concat(Trim(My.Application.Info.Version.Major.ToString) & "." & Trim(My.Application.Info.Version.Minor.ToString) & "." & Trim(My.Application.Info.Version.Build.ToString) & ".", Trim(My.Application.Info.Version.Revision.ToString))
        SysStartUp()
        If DeclareSystemVar.v_HasLogOn = False Then
            Me.Close()
            Exit Sub
        End If
        ' Clears the flag that start-up set, so only the sign-in dialog can let the check below
        ' pass.
        DeclareSystemVar.v_HasLogOn = False
        SystemLogon()
        If DeclareSystemVar.v_HasLogOn = False Then
            Me.Close()
            Exit Sub
        End If
        If My.Application.IsNetworkDeployed Then

        End If
        MainInfo.Text = "Warehouse:    " + Trim(DeclareSystemVar.v_CompNo) + vbCrLf + "UserName:     " + Trim(DeclareSystemVar.v_UserSelName) + vbCrLf + "User License: " + Trim(DeclareSystemVar.v_UserIDlicense) + vbCrLf + "______________________________________________" + vbCrLf + "Product Version: " + Trim(DeclareSystemVar.v_ProductVersion) + "   Build: " + Trim(My.Application.Info.Trademark.ToString) + vbCrLf & Trim(My.Application.Info.Copyright.ToString) + " - " + Trim(My.Application.Info.CompanyName.ToString) + " - All rights reserved."

        ' An update dialog runs only for a v_CompNo that starts with "001", and v_cUpdVersion
        ' picks which one. Since it holds one value, at most one of the three dialogs opens.
        If Mid(DeclareSystemVar.v_CompNo, 1, 3) = "001" And DeclareSystemVar.v_cUpdVersion = 1 Then
            Using Upd001 = New Upd001() With {.TopLevel = True}
                Upd001.ShowDialog()
            End Using
        End If
        If Mid(DeclareSystemVar.v_CompNo, 1, 3) = "001" And DeclareSystemVar.v_cUpdVersion = 2 Then
            Using Upd002 = New Upd002() With {.TopLevel = True}
                Upd002.ShowDialog()
            End Using
        End If
        If Mid(DeclareSystemVar.v_CompNo, 1, 3) = "001" And DeclareSystemVar.v_cUpdVersion = 3 Then
            Using Upd003 = New Upd003() With {.TopLevel = True}
                Upd003.ShowDialog()
            End Using
        End If
        DeclareSystemVar.v_cThreadRunning(1) = False
        DeclareSystemVar.v_cThreadRunning(2) = False
        DeclareSystemVar.v_cThreadRunning(3) = False
        DeclareSystemVar.v_cThreadRunning(4) = False
        ' DataSet.Clone copies only the schema, so these shared copies are empty customer and
        ' inventory layouts.
        DeclareSystemVar.v_DataSetCloneCustList = CustomerDataSet.Clone
        DeclareSystemVar.v_DataSetCloneInvtList = InventoryDataSet.Clone
        ' Loads the native SQL Server type libraries from the application folder before the menu
        ' is built.
        SqlServerTypes.Utilities.LoadNativeAssemblies(AppDomain.CurrentDomain.BaseDirectory)
        SysSetMenu()
    End Sub

    ''' <summary>
    ''' Stores the external-application warning in v_AfterOpenMessage whether or not sign-in
    ''' succeeded. Chr(13) separates the warning from the refresh question.
    ''' </summary>
    Private Sub SystemLogon()
        Dim AfterOpenMessage As String

        Using SysLogon = New SysLogon() With {.TopLevel = True}
            SysLogon.ShowDialog()
        End Using
        Dim OpenMessage As String = "External Application Call – You should Close the called external application before returning to EvmeRel 2015 to avoid documents or images from getting damaged..." +
                 " You should also Refresh this screen after Saving any documents or images to insure you are viewing the latest copy from within EvmeRel 2015..."
        AfterOpenMessage = "Would you like to Refresh Now?"
        DeclareSystemVar.v_AfterOpenMessage = OpenMessage + Chr(13) + AfterOpenMessage
    End Sub

    ''' <summary>
    ''' Shows the start-up dialog modally. The caller reads its outcome from v_HasLogOn.
    ''' </summary>
    Private Sub SysStartUp()
        Using SysStartUp = New SysStartUp() With {.TopLevel = True}
            SysStartUp.ShowDialog()

        End Using
    End Sub
#End Region

End Class
