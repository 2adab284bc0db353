Imports System.Configuration

''' <summary>
''' The program's start and the connection string of the Dorletor database.
''' </summary>
Public Module modDorletor

    ''' <summary>
    ''' Runs the program on the MDI parent window with the Main Menu inside it.
    ''' </summary>
    Public Sub Main()
        Application.Run(ShowMainMenu())
    End Sub

    ''' <summary>
    ''' Creates the MDI parent window (once frmMain) and shows frmSwb as its child. The menu's
    ''' buttons open their forms under this same parent, and Exit closes it.
    ''' </summary>
    Public Function ShowMainMenu() As Form
        Dim frmMain As New Form()
        frmMain.IsMdiContainer = True
        frmMain.Text = "Dorletor"
        frmMain.Bounds = Screen.PrimaryScreen.WorkingArea
        Dim objMenu As New frmSwb()
        objMenu.MdiParent = frmMain
        objMenu.Show()
        Return frmMain
    End Function

    ''' <summary>
    ''' The OLE DB connection string named Dorletor in the program's config file.
    ''' </summary>
    Public Function GetDorletorConnectionString() As String
        Return ConfigurationManager.ConnectionStrings("Dorletor").ConnectionString
    End Function

End Module
