Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports Mono.Data.Sqlite

''' <summary>
''' Runs a test through the program's own forms as the program starts them: on a thread of its own,
''' so that My.Forms makes new default instances, with FrmOutReachProgram shown, in a new working
''' folder that holds a database made from OutReach.sql (ADODB_DATA_DIR points the ADODB stand-in
''' at it) and receives clientinfo.txt. Message boxes are closed as they open, their texts kept.
''' </summary>
Friend Module ProgramRun
    Public ReadOnly Messages As New List(Of String)
    Public Folder As String

    Public Sub RunProgram(ByVal body As Action(Of FrmOutReachProgram))
        Folder = Path.Combine(Path.GetTempPath(), "outreach-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        Directory.SetCurrentDirectory(Folder)
        Environment.SetEnvironmentVariable("ADODB_DATA_DIR", Folder)
        Execute(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "OutReach.sql")))
        Messages.Clear()
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim ui As New Thread(
            Sub()
                Dim closer As New System.Windows.Forms.Timer With {.Interval = 50}
                AddHandler closer.Tick, AddressOf CloseMessageBoxes
                closer.Start()
                Try
                    Dim main As FrmOutReachProgram = Global.OutReachProgram.My.MyProject.Forms.FrmOutReachProgram
                    main.Show()
                    body(main)
                Catch ex As Exception
                    failure = ExceptionDispatchInfo.Capture(ex)
                Finally
                    closer.Stop()
                    For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        form.Dispose()
                    Next
                End Try
            End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        ui.Join()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    Private Sub CloseMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Dim text As FieldInfo = form.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If text IsNot Nothing Then
                Messages.Add(text.GetValue(form))
                form.Close()
            End If
        Next
    End Sub

    ''' <summary>The program's forms own My.Forms of the thread that RunProgram starts.</summary>
    Public ReadOnly Property Forms() As Global.OutReachProgram.My.MyProject.MyForms
        Get
            Return Global.OutReachProgram.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Application.Restart, which the program calls after a submit or a failed lookup, throws
    ''' NotSupportedException outside the default AppDomain instead of starting the runner again.</summary>
    Public Sub ExpectRestart(ByVal action As Action)
        Assert.False(AppDomain.CurrentDomain.IsDefaultAppDomain(), "Restart would start the test runner again")
        Dim restart As NotSupportedException = Assert.Throws(Of NotSupportedException)(action)
        Assert.Contains("Restart", restart.StackTrace)
    End Sub

    ''' <summary>Raises a protected event method of a control, as WinForms does for user input.</summary>
    Public Sub Raise(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    ''' <summary>Clicks a link label's link, as a user does.</summary>
    Public Sub ClickLink(ByVal link As LinkLabel)
        Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
    End Sub

    ''' <summary>Types one key into a box; True when the box takes it.</summary>
    Public Function Takes(ByVal box As Control, ByVal key As Char) As Boolean
        Dim e As New KeyPressEventArgs(key)
        Raise(box, "OnKeyPress", e)
        Return Not e.Handled
    End Function

    Public Sub EnterPersonalAndIncome(ByVal main As FrmOutReachProgram, ByVal lastName As String, ByVal lastFour As String)
        main.btnNewClient.PerformClick()
        main.txtFirstName.Text = "Dana"
        main.txtLastName.Text = lastName
        main.txtSSN1.Text = "123"
        main.txtSSN2.Text = "45"
        main.txtSSN3.Text = lastFour
        main.btnPersonalNext.PerformClick()
        For Each amount As TextBox In {main.txtIncome, main.txtUtilities, main.txtFood, main.txtResedentialPayment, main.txtAutomotivePayment, main.txtInsurancePayment, main.txtMiscExpenses}
            amount.Text = "100"
        Next
        main.btnIncomeNext.PerformClick()
    End Sub

    Private Function Connect() As SqliteConnection
        Dim connection As New SqliteConnection("Data Source=" & Path.Combine(Folder, "OutReach.db"))
        connection.Open()
        Return connection
    End Function

    Public Sub Execute(ByVal sql As String, ParamArray values() As Object)
        Using connection As SqliteConnection = Connect(), command As New SqliteCommand(sql, connection)
            For Each value As Object In values
                command.Parameters.Add(New SqliteParameter() With {.Value = value})
            Next
            command.ExecuteNonQuery()
        End Using
    End Sub

    Public Function Rows(ByVal table As String) As List(Of Dictionary(Of String, Object))
        Dim result As New List(Of Dictionary(Of String, Object))
        Using connection As SqliteConnection = Connect(), command As New SqliteCommand("select * from " & table, connection), reader As SqliteDataReader = command.ExecuteReader()
            While reader.Read()
                Dim row As New Dictionary(Of String, Object)
                For i As Integer = 0 To reader.FieldCount - 1
                    row(reader.GetName(i)) = reader.GetValue(i)
                Next
                result.Add(row)
            End While
        End Using
        Return result
    End Function
End Module
