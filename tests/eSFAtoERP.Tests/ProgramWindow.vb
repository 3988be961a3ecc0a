Imports System.Configuration
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.ApplicationServices
Imports SqlServerStandIn

''' <summary>
''' The program as it starts: My.Application runs on a thread of its own, creates FrmMain, and the window
''' loads the plug-in with the program's settings (its App.config is this test host's). The databases
''' (../data) are made from the schema scripts and stubs/SampleData.sql; ../watch is the watched folder.
''' The tests act on the window on its thread and reach FrmMain's private members by reflection.
''' </summary>
Public Class ProgramWindow
    Implements IDisposable

    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic
    Public ReadOnly Form As eSFA_to_ERP.FrmMain
    ''' <summary>The Interface Log right after the window opened.</summary>
    Public ReadOnly StartLog As List(Of String)
    Private ReadOnly _thread As Thread
    Private ReadOnly _directory As String = Environment.CurrentDirectory

    Public Sub New()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Dim repo As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(repo, "start.sh"))
            repo = Path.GetDirectoryName(repo.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        Dim schema As String = Path.Combine(repo, "SAPB1Jaltatia", "src", "Schema")
        Scripts.CreateDatabase("../data", "eSFA", Path.Combine(schema, "eSFA.sql"))
        Scripts.CreateDatabase("../data", "eSFAInterface", Path.Combine(schema, "eSFAInterface.sql"))
        Scripts.CreateDatabase("../data", "SBO_ERP", Path.Combine(repo, "stubs", "ErpCompany.sql"), Path.Combine(repo, "stubs", "SampleData.sql"))
        If Directory.Exists("../watch") Then Directory.Delete("../watch", True)
        Directory.CreateDirectory("../watch")

        Dim app As WindowsFormsApplicationBase = Nothing
        _thread = New Thread(Sub()
                                 ' Mono's settings provider reads <entry assembly>.config, which a test domain
                                 ' lacks: My.Settings takes the program's settings from this host's config here.
                                 Dim section = CType(ConfigurationManager.GetSection("applicationSettings/eSFA_to_ERP.My.MySettings"), ClientSettingsSection)
                                 For Each element As SettingElement In section.Settings
                                     SetSetting(element.Name, element.Value.ValueXml.InnerText)
                                 Next
                                 app = CType(GetType(eSFA_to_ERP.FrmMain).Assembly.GetType("eSFA_to_ERP.My.MyProject") _
                                     .GetProperty("Application", Flags).GetValue(Nothing, Nothing), WindowsFormsApplicationBase)
                                 app.Run(New String() {})
                             End Sub)
        _thread.SetApartmentState(ApartmentState.STA)
        _thread.Start()
        ' Load connects (StartInterfaceOnInit = "S"); Load's DoEvents would run an Invoke sent before that.
        Dim until As Date = Now.AddSeconds(30)
        Do Until Form IsNot Nothing AndAlso Form.SapConnected
            If Now > until Then Throw New TimeoutException("The window did not open and connect")
            Thread.Sleep(50)
            If app IsNot Nothing Then Form = TryCast(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", Flags).GetValue(app, Nothing), eSFA_to_ERP.FrmMain)
        Loop
        ' The tests tick the timer themselves.
        StartLog = Lines("lstLog")
        Ui(Sub() Member(Of Windows.Forms.Timer)("TProcess").Interval = Integer.MaxValue)
    End Sub

    Public Sub Ui(ByVal action As Action)
        Form.Invoke(action)
    End Sub

    ''' <summary>A field or property of FrmMain, private ones included (read on the window's thread).</summary>
    Public Function Member(Of T)(ByVal name As String) As T
        Dim value As Object = Nothing
        Ui(Sub()
               Dim p = GetType(eSFA_to_ERP.FrmMain).GetProperty(name, Flags)
               value = If(p IsNot Nothing, p.GetValue(Form, Nothing), GetType(eSFA_to_ERP.FrmMain).GetField(name, Flags).GetValue(Form))
           End Sub)
        Return CType(value, T)
    End Function

    ''' <summary>Calls a method of FrmMain, private ones included, on the window's thread.</summary>
    Public Sub [Call](ByVal name As String, ParamArray args() As Object)
        Ui(Sub() GetType(eSFA_to_ERP.FrmMain).GetMethod(name, Flags).Invoke(Form, args))
    End Sub

    ''' <summary>
    ''' Runs an action that shows a MessageBox on the window's thread and clicks the box's button of that
    ''' text (Mono's: "Yes", "No") once it is up; gives the question asked, Nothing when none was.
    ''' </summary>
    Public Function Answering(ByVal button As String, ByVal action As Action) As String
        Dim question As String = Nothing
        Dim answerer As New Thread(Sub()
                                       Dim until As Date = Now.AddSeconds(10)
                                       Do While question Is Nothing AndAlso Now < until
                                           Thread.Sleep(50)
                                           ' The box's modal loop runs this Invoke too.
                                           Ui(Sub()
                                                  Dim box = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f IsNot Form AndAlso f.Visible AndAlso f.Modal)
                                                  If box Is Nothing Then Return
                                                  question = CStr(box.GetType().GetField("msgbox_text", Flags).GetValue(box))
                                                  box.Controls.OfType(Of Button).First(Function(b) b.Text = button).PerformClick()
                                              End Sub)
                                       Loop
                                   End Sub)
        answerer.Start()
        action()
        answerer.Join()
        Return question
    End Function

    Public ReadOnly Property Plugin As [cInt].IIImplementation
        Get
            Return Member(Of [cInt].IIImplementation)("Impl")
        End Get
    End Property

    ''' <summary>Changes a My.Settings value in memory (they are application settings).</summary>
    Public Sub Setting(ByVal name As String, ByVal value As Object)
        Ui(Sub() SetSetting(name, value))
    End Sub

    Private Shared Sub SetSetting(ByVal name As String, ByVal value As Object)
        Dim settings = CType(GetType(eSFA_to_ERP.FrmMain).Assembly.GetType("eSFA_to_ERP.My.MySettings") _
            .GetProperty("Default", Flags).GetValue(Nothing, Nothing), ApplicationSettingsBase)
        settings(name) = Convert.ChangeType(value, settings.Properties(name).PropertyType, Globalization.CultureInfo.InvariantCulture)
    End Sub

    ''' <summary>A log list's texts, oldest first, without their time stamps.</summary>
    Public Function Lines(ByVal list As String) As List(Of String)
        Dim result As New List(Of String)
        Ui(Sub()
               For Each item As Object In Member(Of ListBox)(list).Items
                   result.Insert(0, item.ToString.Substring(21))
               Next
           End Sub)
        Return result
    End Function

    Public Sub ClearLogs()
        Ui(Sub()
               Member(Of ListBox)("lstLog").Items.Clear()
               Member(Of ListBox)("lstWatchLog").Items.Clear()
           End Sub)
    End Sub

    ''' <summary>Runs SQL on one of the databases; gives the first value.</summary>
    Public Shared Function Sql(ByVal db As String, ByVal text As String) As String
        Using con As New StandInConnection With {.ConnectionString = "Data Source=../data;Initial Catalog=" & db}
            con.Open()
            Using cmd = con.CreateCommand()
                cmd.CommandText = text
                Return Convert.ToString(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui(Sub() Form.Close())
        _thread.Join(10000)
        Environment.CurrentDirectory = _directory
    End Sub
End Class
