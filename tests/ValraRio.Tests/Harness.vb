Imports System.Data.SqlClient
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms the way a person would, and reads what the stand-ins kept:
''' the SQL Server stand-in's tables (through SqlClient) and the mail stand-in's log.
''' </summary>
Public MustInherit Class FormsTest
    Implements IDisposable

    Friend Shared ReadOnly Property Forms As ValraRio.My.MyProject.MyForms
        Get
            Return ValraRio.My.MyProject.Forms
        End Get
    End Property
    Friend Shared ReadOnly Settings As ValraRio.My.MySettings = ValraRio.My.MySettings.Default
    Private Const Database As String = "Data Source=127.0.0.1;Initial Catalog=DravoVex;User ID=test;Password=test"
    Private Shared ReadOnly MailLog As String = If(Environment.GetEnvironmentVariable("DRAVOVEX_MAIL_LOG"), "/tmp/dravovex-mail.log")

    ''' <summary>Each test starts as a member that stays logged in, with no form open.</summary>
    Protected Sub New()
        Settings.firstrun = False
        Settings.loggedIn = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
        Pump()
    End Sub

    Protected Shared Sub Pump(Optional ByVal milliseconds As Integer = 200)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Now < until
    End Sub

    Protected Shared Function IsOpen(ByVal name As String) As Boolean
        Pump()
        Return Application.OpenForms.Cast(Of Form)().Any(Function(f) f.Name = name AndAlso f.Visible)
    End Function

    ''' <summary>
    ''' Runs the action and returns the captions of the message boxes it showed, closing each.
    ''' </summary>
    Protected Shared Function Captions(ByVal action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim watcher As New Timer With {.Interval = 50}
        AddHandler watcher.Tick, Sub()
                                     For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                         If box.GetType().Assembly Is GetType(Form).Assembly Then
                                             seen.Add(box.Text)
                                             box.Close()
                                         End If
                                     Next
                                 End Sub
        watcher.Start()
        action()
        Pump()
        watcher.Stop()
        Return seen
    End Function

    ''' <summary>Raises a control's protected event method, as a click or key press would.</summary>
    Protected Shared Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
        Pump()
    End Sub

    Protected Shared Sub ClickLink(ByVal link As LinkLabel)
        Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
    End Sub

    Protected Shared Function Query(ByVal sql As String, ParamArray values() As Object) As DataTable
        Using connection As New SqlConnection(Database), command As New SqlCommand(sql, connection)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Dim table As New DataTable
            connection.Open()
            table.Load(command.ExecuteReader())
            Return table
        End Using
    End Function

    ''' <summary>Adds a member with a fresh email and member id and makes it the logged-in one.</summary>
    Protected Shared Function NewMember(ByVal plan As String, Optional ByVal password As String = "secret1") As String
        Dim id As String = Guid.NewGuid().ToString("N").Substring(0, 12)
        Dim email As String = "m" & id & "@mail.example"
        Query("INSERT INTO Members (Email, passwrd, PlanType, SecureID, ReportingServer, Active) VALUES (@p0, @p1, @p2, @p3, @p4, 1)",
              email, password, plan, id, "report1")
        Settings.email = email
        Settings.planType = plan
        Settings.memberID = id
        Settings.reportingServer = "report1"
        Return email
    End Function

    ''' <summary>The mail stand-in's log from the given length on.</summary>
    Protected Shared Function MailSince(ByVal start As Long) As String
        Pump(300)
        Using reader As New IO.StreamReader(New IO.FileStream(MailLog, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite))
            reader.BaseStream.Seek(start, IO.SeekOrigin.Begin)
            Return reader.ReadToEnd()
        End Using
    End Function

    Protected Shared Function MailLength() As Long
        Return New IO.FileInfo(MailLog).Length
    End Function
End Class
