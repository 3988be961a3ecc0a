Imports System.IO
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The window's jobs, one window for all tests (My.Application runs once): each test starts connected,
''' with empty log lists and the program's settings but for SyncParam.
''' </summary>
Public Class FrmMainTests
    Implements IClassFixture(Of ProgramWindow)

    ''' <summary>
    ''' The one ProgramWindow that xUnit builds for the whole class and hands to every test's
    ''' constructor, so the window, its settings and its connection carry over from test to test.
    ''' </summary>
    Private ReadOnly W As ProgramWindow
    ''' <summary>
    ''' Fixed once, when the class is first used, so every date compared in the tests is the same
    ''' day even if tests run on.
    ''' </summary>
    Private Shared ReadOnly Today As Date = Date.Today

    Public Sub New(ByVal window As ProgramWindow)
        W = window
        ' The program's settings, but for SyncParam (TI: always something to do, no document sent).
        W.Setting("SyncParam", "TI")
        ' 23:59 keeps the whole day inside the program's hours, undoing the Timer test, which
        ' moves the end to 0:00.
        W.Setting("EndHour", 23)
        W.Setting("EndMinute", 59)
        ' Undoes the log test's limit of 3, which would otherwise empty the lists during other
        ' tests.
        W.Setting("MaxListItems", 1000)
        ' The Stop, Timer and Close tests leave the window disconnected, so the next test
        ' reconnects here through the same handler the Start button uses.
        If Not W.Form.SapConnected Then W.Call("btnStart_Click", Nothing, EventArgs.Empty)
        ' Clearing the logs means each test's assertions see only lines that the test itself
        ' caused.
        W.ClearLogs()
    End Sub

    ''' <summary>Each text is found in lines after the one before it.</summary>
    Private Shared Sub InOrder(ByVal lines As List(Of String), ParamArray texts() As String)
        ' Starting at -1 makes the first search begin at index 0.
        Dim at As Integer = -1
        For Each t In texts
            ' Matching is by whole-line equality from just after the previous match, so lines {a,
            ' b, a} with texts a, a match at 0 and then 2; when nothing is found, FindIndex gives
            ' -1, which is never greater than at, so the assert fails.
            Dim found = lines.FindIndex(at + 1, Function(l) l = t)
            Assert.True(found > at, "Not found in order: " & t & vbLf & String.Join(vbLf, lines))
            at = found
        Next
    End Sub

    <Fact>
    Public Sub Window_opens_with_its_title_the_plugin_and_the_watched_folder_and_connects()
        Assert.Equal("eSFA to ERP - SBO_ERP - eSFA - TI,INV,NC,DEP,PYM,ORD", W.Member(Of String)("Text"))
        Assert.Equal("SAPB1Jaltatia.Sapb1", W.Plugin.GetType().FullName)
        Assert.Equal("../watch", W.Member(Of TextBox)("txtWatching").Text)
        Assert.Equal("../watch", W.Form.Watchfolder.Path)
        ' The label shows the program assembly's last write time, to the minute.
        Assert.Equal(New FileInfo(GetType(eSFA_to_ERP.FrmMain).Assembly.Location).LastWriteTime.ToString("dd-MM-yyyy HH:mm"), W.Member(Of Label)("lblDateTime").Text)
        ' StartInterfaceOnInit = "S"
        Assert.Equal({"Conectando a SAP espere un momento...", "[0] Conectado"}, W.StartLog)
    End Sub

    <Fact>
    Public Sub Stop_disconnects_Start_connects_and_a_failed_connect_leaves_Start_enabled()
        W.Call("btnStop_Click", Nothing, EventArgs.Empty)
        Assert.False(W.Form.SapConnected)
        Assert.False(W.Plugin.IsErpConnected)
        Assert.False(W.Form.Watchfolder.EnableRaisingEvents)
        Assert.True(W.Member(Of Button)("btnStart").Enabled)

        ' With the ERP company's database file moved away, the connect fails; Finally moves it
        ' back even if the click throws, so later tests still have the database.
        File.Move("../data/SBO_ERP.db", "../data/SBO_ERP.away")
        Try
            W.Call("btnStart_Click", Nothing, EventArgs.Empty)
        Finally
            File.Move("../data/SBO_ERP.away", "../data/SBO_ERP.db")
        End Try
        Assert.False(W.Form.SapConnected)
        Assert.True(W.Member(Of Button)("btnStart").Enabled)
        Assert.StartsWith("[1] NO Conectado", W.Lines("lstLog").Last())

        ' Yesterday's date lets the successful connect prove it records today.
        W.Form.LastConnected = Today.AddDays(-1)
        W.Call("btnStart_Click", Nothing, EventArgs.Empty)
        Assert.True(W.Form.SapConnected)
        Assert.True(W.Plugin.IsErpConnected)
        Assert.True(W.Form.Watchfolder.EnableRaisingEvents)
        Assert.False(W.Member(Of Button)("btnStart").Enabled)
        Assert.Equal(Today, W.Form.LastConnected)
    End Sub

    <Fact>
    Public Sub SyncAll_runs_the_steps_in_SyncParam_in_its_fixed_order_or_says_why_not()
        ' The steps are listed in the reverse of the expected log order, so the order checked
        ' comes from SyncAll and not from the setting.
        W.Setting("SyncParam", "AC QT SC OPO ORD FEL PYM DEP STI NC INV TI")
        W.Call("SyncAll")
        InOrder(W.Lines("lstLog"), "Enviando Traslados de inventario Pendientes...", "Enviando Facturas Pendientes...",
                "Enviando Notas de credito Pendientes...", "Enviando las Solicitudes de Traslado Pendientes...",
                "Procesando depósitos...", "Procesando pagos reenviados...", "Procesando facturas electronicas...",
                "Procesando órdenes...", "Enviando Oportunidades de ventas...", "Procesando Llamadas de servicio...",
                "Procesando Cotizaciones de ventas...", "Procesando Actividades...", "All Sync Done")

        W.ClearLogs()
        ' Commas work as separators as well as spaces, and steps not named (INV, STI) leave no
        ' start line.
        W.Setting("SyncParam", "NC,TI")
        W.Call("SyncAll")
        Dim lines = W.Lines("lstLog")
        InOrder(lines, "Enviando Traslados de inventario Pendientes...", "Traslados Enviados...",
                "Enviando Notas de credito Pendientes...", "Notas de credito Enviadas...", "All Sync Done")
        Assert.DoesNotContain("Enviando Facturas Pendientes...", lines)
        Assert.DoesNotContain("Enviando las Solicitudes de Traslado Pendientes...", lines)

        W.ClearLogs()
        ' STI contains the letters TI, yet no transfer step runs, so steps are matched as whole
        ' names.
        W.Setting("SyncParam", "STI")
        W.Call("SyncAll")
        Assert.DoesNotContain("Enviando Traslados de inventario Pendientes...", W.Lines("lstLog"))

        ' Only TI, INV, PYM, DEP and ORD can give the plug-in something to do.
        W.ClearLogs()
        ' Per the note above, NC cannot give the plug-in work, so the whole sync is skipped with
        ' one line.
        W.Setting("SyncParam", "NC")
        W.Call("SyncAll")
        Assert.Equal({"Nada que hacer...."}, W.Lines("lstLog"))

        ' Once disconnected, SyncAll only asks for a connection and runs no step.
        W.Call("btnStop_Click", Nothing, EventArgs.Empty)
        W.ClearLogs()
        W.Call("SyncAll")
        Assert.Equal({"Debe Conectar Primero al ERP...."}, W.Lines("lstLog"))
    End Sub

    <Fact>
    Public Sub A_failed_connection_check_reconnects_instead_of_syncing()
        ' CheckConnection loads the business partner CustomerForTransfers.
        ProgramWindow.Sql("SBO_ERP", "DELETE FROM OCRD WHERE CardCode = 'C-TRASLADOS'")
        ' Yesterday's date lets the last assert show that the reconnect leaves the automatic
        ' disconnect due.
        W.Form.LastDisconnected = Today.AddDays(-1)
        Try
            W.Call("SyncAll")
        Finally
            ' The row is put back in Finally, since the constructor's reconnect and later tests
            ' need the transfer customer.
            ProgramWindow.Sql("SBO_ERP", "INSERT INTO OCRD (CardCode) VALUES ('C-TRASLADOS')")
        End Try
        Dim lines = W.Lines("lstLog")
        InOrder(lines, "Problema con la conexion encontrado...", "Intentando reconectar, espere un momento...",
                "[0] Sap Disconnected", "Conectando a SAP espere un momento...", "[0] Conectado")
        Assert.DoesNotContain("Enviando Traslados de inventario Pendientes...", lines)
        Assert.True(W.Form.SapConnected)
        ' The reconnect keeps the day's automatic disconnect due.
        Assert.Equal(Today.AddDays(-1), W.Form.LastDisconnected)
    End Sub

    <Fact>
    Public Sub Timer_tick_connects_runs_and_disconnects_by_the_hours()
        ' The program's hours are 0:00 to 23:59.
        W.Call("btnStop_Click", Nothing, EventArgs.Empty)
        ' Yesterday's date makes today's automatic connect due, so the tick connects.
        W.Form.LastConnected = Today.AddDays(-1)
        W.Call("TProcess_Tick", Nothing, EventArgs.Empty)
        Assert.True(W.Form.SapConnected)
        Assert.Contains("Intentando conectar automaticamente ...", W.Lines("lstLog"))

        ' Connected inside the hours: a timed run; stopped today already, so no disconnect.
        W.ClearLogs()
        W.Call("TProcess_Tick", Nothing, EventArgs.Empty)
        ' The expected text keeps its trailing space.
        Assert.Equal("Ejecutando por Timer (1 minutos) ", W.Lines("lstLog").First())
        Assert.Equal({"running Interface", "Interface Finished"}, W.Lines("lstWatchLog"))
        Assert.True(W.Form.SapConnected)

        ' After the end hour: no run, and the day's disconnect.
        W.Setting("EndHour", 0)
        W.Setting("EndMinute", 0)
        ' Yesterday's date makes today's automatic disconnect due once the hours are over.
        W.Form.LastDisconnected = Today.AddDays(-1)
        W.ClearLogs()
        W.Call("TProcess_Tick", Nothing, EventArgs.Empty)
        Assert.Equal("Intentando desconectar automaticamente ...", W.Lines("lstLog").First())
        Assert.Empty(W.Lines("lstWatchLog"))
        Assert.False(W.Form.SapConnected)
        Assert.Equal(Today, W.Form.LastDisconnected)

        ' Connected today already: inside the hours again, the tick does not connect.
        W.Setting("EndHour", 23)
        W.Setting("EndMinute", 59)
        ' The first tick set LastConnected to today, so even inside the hours no second automatic
        ' connect happens that day.
        W.Call("TProcess_Tick", Nothing, EventArgs.Empty)
        Assert.False(W.Form.SapConnected)
    End Sub

    <Fact>
    Public Sub A_file_created_in_the_watched_folder_starts_one_run_that_sends_the_pending_invoice()
        W.Setting("SyncParam", "INV")
        ' Invoice 1 comes from the sample data; making it pending with no reference gives the run
        ' one document to send.
        ProgramWindow.Sql("eSFA", "UPDATE t_invoice SET esfa_status = '0', vm_reference = NULL WHERE doc_entry = 1")
        ' A fresh name lets the log line be matched to this file alone.
        Dim name As String = Guid.NewGuid().ToString("N") & ".txt"
        File.WriteAllText(Path.Combine("../watch", name), "")
        ' The watcher's event arrives on its own schedule, so the test polls the log for up to 15
        ' seconds.
        Dim until As Date = Now.AddSeconds(15)
        Do Until W.Lines("lstWatchLog").Contains("Interface Finished") OrElse Now > until
            Thread.Sleep(100)
        Loop
        ' The extra half second lets a second run, if one started, log its lines, so the count of
        ' 3 shows a single run.
        Thread.Sleep(500)
        Dim lines = W.Lines("lstWatchLog")
        Assert.Equal(3, lines.Count)
        Assert.Matches("^Archivo .*" & name & " fue procesado$", lines(0))
        Assert.Equal({"running Interface", "Interface Finished"}, lines.Skip(1))
        ' The run marks the invoice as sent ('1') and stores a reference.
        Assert.Equal("1", ProgramWindow.Sql("eSFA", "SELECT esfa_status FROM t_invoice WHERE doc_entry = 1"))
        Assert.NotEqual("", ProgramWindow.Sql("eSFA", "SELECT vm_reference FROM t_invoice WHERE doc_entry = 1"))
    End Sub

    <Fact>
    Public Sub Log_lists_are_emptied_at_MaxListItems_and_each_log_line_reaches_the_plugin_log()
        ' With a limit of 3, three lines fill each list and the fourth first empties it, leaving
        ' only that line.
        W.Setting("MaxListItems", 3)
        For i = 1 To 3
            W.Call("WriteToLog", "linea " & i)
            W.Call("WriteToWatchLog", "linea " & i)
        Next
        Assert.Equal(3, W.Lines("lstLog").Count)
        Assert.Equal(3, W.Lines("lstWatchLog").Count)
        ' A fresh marker keeps lines in the day's log file from earlier runs from matching.
        Dim marker As String = "linea " & Guid.NewGuid().ToString("N")
        W.Call("WriteToLog", marker)
        W.Call("WriteToWatchLog", marker)
        Assert.Equal({marker}, W.Lines("lstLog"))
        Assert.Equal({marker}, W.Lines("lstWatchLog"))

        Dim log As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Logs", Now.ToString("yyyyMMdd") & ".log")
        ' The file is opened with ReadWrite sharing so reading works while the program may still
        ' hold it open for writing.
        Using reader As New StreamReader(New FileStream(log, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            Assert.Contains(marker, reader.ReadToEnd())
        End Using
    End Sub

    <Fact>
    Public Sub Close_asks_No_keeps_the_window_Yes_ends_the_application()
        ' Yes calls Application.Exit, which first closes the window (disconnecting); cancelling that close
        ' here stops Exit there and keeps the one window for the other tests.
        Dim reason As CloseReason? = Nothing
        Dim keep As FormClosingEventHandler = Sub(s, e)
                                                  reason = e.CloseReason
                                                  e.Cancel = True
                                              End Sub
        AddHandler W.Form.FormClosing, keep
        Try
            Assert.Equal("Esta seguro de cerrar el programa? se cerrará la interfaz",
                         W.Answering("No", Sub() W.Call("btnClose_Click", Nothing, EventArgs.Empty)))
            ' With No, no close was even attempted.
            Assert.Null(reason)
            Assert.True(W.Form.SapConnected)

            W.Answering("Yes", Sub() W.Call("btnClose_Click", Nothing, EventArgs.Empty))
        Finally
            RemoveHandler W.Form.FormClosing, keep
        End Try
        ' The close came from Application.Exit, and the window disconnected although its close was
        ' cancelled; the next test's constructor reconnects.
        Assert.Equal(CloseReason.ApplicationExitCall, reason)
        Assert.False(W.Form.SapConnected)
        Assert.False(W.Form.Watchfolder.EnableRaisingEvents)
    End Sub

    <Fact>
    Public Sub Double_click_on_the_logo_asks_and_Yes_runs_a_sync()
        ' No leaves the watch log empty because no run starts.
        Assert.Equal("Desea Sincronicar Todos los Objetos Ahora?", W.Answering("No", Sub() W.Call("pLogo_DoubleClick", Nothing, EventArgs.Empty)))
        Assert.Empty(W.Lines("lstWatchLog"))

        W.Answering("Yes", Sub() W.Call("pLogo_DoubleClick", Nothing, EventArgs.Empty))
        ' SyncParam is TI from the constructor, so the run sends only the inventory transfers step
        ' before finishing.
        Assert.Equal({"running Interface", "Interface Finished"}, W.Lines("lstWatchLog"))
        InOrder(W.Lines("lstLog"), "Enviando Traslados de inventario Pendientes...", "Traslados Enviados...", "All Sync Done")
    End Sub

End Class
