Imports System.Reflection

Public Class StartTests
    ''' <summary>My.MyApplication makes the main window as it does when the program starts.</summary>
    <Fact>
    Public Sub MainWindowOpensOnTheClientOptions()
        ' The callback gets the form as `shown`, and the test checks that it is the same instance
        ' the application creates below.
        RunProgram(
            Sub(shown)
                Dim application As New Global.OutReachProgram.My.MyApplication()
                ' MainForm is declared on this base type, so the property is looked up here rather
                ' than on the derived application class.
                Dim type As Type = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase)
                application.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(application, Nothing)
                Dim main As FrmOutReachProgram = type.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(application)
                Assert.Same(shown, main)
                Assert.True(main.grpClientOptions.Visible)
                Assert.False(main.grpPersonalInfo.Visible)
                Assert.True(main.btnNewClient.Visible)
                Assert.True(main.btnReturningClient.Visible)
                Assert.True(main.txtLastNameSearch.Visible)
                Assert.True(main.txtLastFourSSNSearch.Visible)
                Assert.True(main.btnInformationview.Visible)
                Assert.True(main.pbDRAVITECLogo.Visible)
                ' The progress bar must start at 0 when the window opens.
                Assert.Equal(0, main.prgOutReachProgram.Value)
            End Sub)
    End Sub
End Class
