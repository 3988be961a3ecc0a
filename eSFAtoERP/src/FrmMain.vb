' Runs a desktop window that pushes pending sales data into an ERP system through an
' implementation object loaded at startup from a DLL named in settings. Work is started in three
' ways: a new file in the watched folder, a periodic timer, or a manual request from the logo.
' Each of these ends in RunInterface, which runs SyncAll once at a time. SyncAll calls the
' implementation's Sync methods chosen by tokens in the SyncParam setting. The timer also connects
' and disconnects automatically each day inside a configured time window, tracked by the
' LastConnected and LastDisconnected dates.
Imports System.Configuration
Imports System.IO
Imports System.Reflection

Public Class FrmMain
    Public AppLoaded As Boolean
    Public Watchfolder As New FileSystemWatcher()
    ''' <summary>
    ''' Set to 1 when a file arrives, so a run that is already in progress knows to run once more
    ''' when it finishes.
    ''' </summary>
    Public PendingFilesToProcess As Integer = 0
    ''' <summary>
    ''' Guard flag, 0 or 1, that keeps RunInterface from re-entering while DoEvents lets timer or
    ''' watcher events run in the middle of a sync.
    ''' </summary>
    Public Occupied As Integer = 0
    Protected Impl As [cInt].IIImplementation
    Public SapConnected As Boolean
    Public LastConnected As Date
    Public LastDisconnected As Date

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp = MyBase.CreateParams
            ' ORs an extra class style bit into the parameters the base form would use, before the
            ' window handle is created.
            cp.ClassStyle = cp.ClassStyle Or &H200
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Receives log messages from the implementation; the message text is carried in the sender
    ''' argument, not in the EventArgs.
    ''' </summary>
    Private Sub AddT(ByVal s As Object, ByVal e As EventArgs)
        WriteToLog(s.ToString)
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' The implementation may raise ToLs from another thread, so the call is marshalled onto the UI
    ''' thread before the list box is touched.
    ''' </summary>
    Public Sub ToLs(ByVal sender As Object, ByVal e As EventArgs)
        Invoke(New EventHandler(AddressOf AddT), sender, e)
    End Sub

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AppLoaded = False
        Dim st As String
        st = "eSFA to ERP - " & ConfigurationSettings.AppSettings("DIdbName") & " - " & ConfigurationSettings.AppSettings("eSFADB") & " - " & My.Settings.SyncParam
        Me.Text = st
        ' The title built above, from both database names and SyncParam, identifies an instance;
        ' if a window with that title already exists, it is brought up and this copy exits before
        ' Impl is created.
        If CheckProcess(st) Then
            Application.Exit()
            Exit Sub
        End If
        Dim itypename As String = Path.Combine(Path.GetDirectoryName(Assembly.GetExecutingAssembly.Location), My.Settings.ImplDll)
        ' Loads the DLL from the executable's own folder and creates the type named in settings by
        ' reflection; the cast fails if that type does not implement IIImplementation.
        Impl = CType(Assembly.LoadFile(itypename).CreateInstance(My.Settings.ImplTypeName), [cInt].IIImplementation)
        AddHandler Impl.ToLs, New EventHandler(AddressOf ToLs)
        Watchfolder.Path = My.Settings.DirectoryToWatch
        txtWatching.Text = My.Settings.DirectoryToWatch
        Watchfolder.NotifyFilter = IO.NotifyFilters.DirectoryName
        Watchfolder.NotifyFilter = Watchfolder.NotifyFilter Or IO.NotifyFilters.FileName
        Watchfolder.NotifyFilter = Watchfolder.NotifyFilter Or IO.NotifyFilters.Attributes

        AddHandler Watchfolder.Created, New System.IO.FileSystemEventHandler(AddressOf Logchange)
        lblDateTime.Text = GetAssemTime()
        AppLoaded = True
        ' Both dates start at yesterday's midnight, so the timer treats today as having had no
        ' connect and no disconnect yet.
        LastConnected = New Date(Date.Now.Year, Date.Now.Month, Date.Now.Day).AddDays(-1)
        LastDisconnected = New Date(Date.Now.Year, Date.Now.Month, Date.Now.Day).AddDays(-1)
        ' The setting is in minutes; for example, 5 gives 300000 ms.
        TProcess.Interval = My.Settings.ProcessTimer * 60000
        TProcess.Enabled = True

        If ConfigurationSettings.AppSettings("StartInterfaceOnInit") = "S" Then IniciarProcesos()
    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' AppLoaded stays False when Load exits early for a duplicate instance; in that case Impl
        ' was never created and must not be called.
        If AppLoaded Then
            btnStop_Click(Nothing, Nothing)
            Watchfolder.EnableRaisingEvents = False
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Dim dresult As String
        dresult = MessageBox.Show("Esta seguro de cerrar el programa? se cerrará la interfaz", "eSFA To ERP", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        If dresult = DialogResult.Yes Then
            Application.Exit()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub btnStart_Click(sender As Object, e As EventArgs) Handles btnStart.Click
        IniciarProcesos()
    End Sub

    Private Sub IniciarProcesos()
        AddT("Conectando a SAP espere un momento...", Nothing)
        btnStart.Enabled = False
        Application.DoEvents()
        Cursor.Current = Cursors.WaitCursor
        Try
            ' ConnectErp reports success with a leading "[0]". A reply shorter than three
            ' characters makes Substring throw, which the Catch handles by re-enabling Start.
            ' Folder events are enabled only after a successful connect.
            If Impl.ConnectErp().Substring(0, 3) = "[0]" Then
                Watchfolder.EnableRaisingEvents = True
                SapConnected = True
                LastConnected = New Date(Date.Now.Year, Date.Now.Month, Date.Now.Day)
                Exit Sub
            End If
            btnStart.Enabled = True

        Catch ex As Exception
            btnStart.Enabled = True
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub btnStop_Click(sender As Object, e As EventArgs) Handles btnStop.Click
        Impl.DisconnectErp()
        SapConnected = False
        LastDisconnected = New Date(Date.Now.Year, Date.Now.Month, Date.Now.Day)
        btnStart.Enabled = True
        Watchfolder.EnableRaisingEvents = False
    End Sub

    Delegate Sub LogchangeCallBack(source As Object, e As FileSystemEventArgs)
    ''' <summary>
    ''' FileSystemWatcher raises events on a worker thread, so the handler re-invokes itself on the
    ''' UI thread before it touches controls or the busy flag.
    ''' </summary>
    Private Sub Logchange(ByVal source As Object, ByVal e As System.IO.FileSystemEventArgs)
        If e.ChangeType = IO.WatcherChangeTypes.Created Then
            If lstWatchLog.InvokeRequired Then
                Dim d As New LogchangeCallBack(AddressOf Logchange)
                Me.Invoke(d, New Object() {source, e})
            Else
                WriteToWatchLog("Archivo " & e.FullPath & " fue procesado")
                PendingFilesToProcess = 1
                RunInterface()
            End If
        End If
    End Sub

    Sub RunInterface()
        ' If a run is active, the call simply returns. A file that arrived meanwhile has already
        ' set PendingFilesToProcess, so the recursive call at the end picks it up. The timer is
        ' paused for the duration of the run.
        If Occupied = 0 Then
            Occupied = 1
            TProcess.Enabled = False
            Application.DoEvents()

            PendingFilesToProcess = 0
            WriteToWatchLog("running Interface")

            SyncAll()


            WriteToWatchLog("Interface Finished")

            Occupied = 0
            TProcess.Enabled = True
            Application.DoEvents()
            If PendingFilesToProcess > 0 Then RunInterface()
        End If


    End Sub

    Private Sub WriteToWatchLog(ByVal st As String)
        ' Once the list reaches MaxListItems it is emptied entirely, not trimmed; new entries are
        ' inserted at the top.
        If Not lstWatchLog.Items.Count < My.Settings.MaxListItems Then
            lstWatchLog.Items.Clear()
        End If
        lstWatchLog.Items.Insert(0, TimeStamp() & st)
        Application.DoEvents()
    End Sub

    Private Sub WriteToLog(ByVal st As String)
        If Not lstLog.Items.Count < My.Settings.MaxListItems Then
            lstLog.Items.Clear()
        End If
        lstLog.Items.Insert(0, TimeStamp() & st)
        ' Every UI log line is also forwarded to the implementation's own log.
        Impl.AddToLog(st)
        Application.DoEvents()
    End Sub

    Private Function TimeStamp() As String
        Return Format(Now, "yyyy-MM-dd HH:mm:ss| ")
    End Function

    Private Function GetAssemTime() As String

        Dim asm As Reflection.Assembly = Reflection.Assembly.GetExecutingAssembly
        Dim asFile As New IO.FileInfo(asm.Location)
        ' Shows when the executable file was last written, used as a build stamp.
        Return asFile.LastWriteTime.ToString("dd-MM-yyyy HH:mm")

    End Function

    Private Sub SyncAll()
        Dim param = My.Settings.SyncParam
        ' Sync runs only if the ERP is connected, there is pending work for this parameter set,
        ' and a live connection check passes, in that order.
        If Impl.IsErpConnected Then
            If Impl.SomethingToDo(param) Then
                If Impl.CheckConnection() Then

                    ' "STI" is removed first, so a parameter holding only STI does not also
                    ' trigger plain transfers; for example "STI,INV" becomes ",INV" and no
                    ' transfers are sent, while "TI,STI" becomes "TI," and they are.
                    If param.Replace("STI", "").Contains("TI") Then
                        WriteToLog("Enviando Traslados de inventario Pendientes...")
                        Impl.SyncInventoryTranfers()
                        WriteToLog("Traslados Enviados...")
                    End If
                    If param.Contains("INV") Then
                        WriteToLog("Enviando Facturas Pendientes...")
                        Impl.SyncInvoices()
                        WriteToLog("Facturas Enviadas...")
                    End If

                    If param.Contains("NC") Then
                        WriteToLog("Enviando Notas de credito Pendientes...")
                        Impl.SyncCreditNotes()
                        WriteToLog("Notas de credito Enviadas...")
                    End If

                    If param.Contains("STI") Then
                        WriteToLog("Enviando las Solicitudes de Traslado Pendientes...")
                        Impl.SyncInventoryTranfersRequest()
                        WriteToLog("Solicitudes de Traslado...")
                    End If
                    If param.Contains("DEP") Then
                        WriteToLog("Procesando depósitos...")
                        Impl.SyncPayments()
                        WriteToLog("Depósitos procesados...")
                    End If
                    If param.Contains("PYM") Then
                        WriteToLog("Procesando pagos reenviados...")
                        Impl.SyncResentPayments()
                        WriteToLog("pagos reenviados procesados...")
                    End If
                    If param.Contains("FEL") Then
                        WriteToLog("Procesando facturas electronicas...")
                        Impl.SyncResentPayments()
                        WriteToLog("Facturas electronicas procesadas...")
                    End If
                    If param.Contains("ORD") Then
                        WriteToLog("Procesando órdenes...")
                        Impl.SyncSalesOrders()
                        WriteToLog("órdenes procesadas...")
                    End If
                    If param.Contains("OPO") Then
                        WriteToLog("Enviando Oportunidades de ventas...")
                        Impl.SyncOpportunities()
                        WriteToLog("Oportunidades de ventas procesadas...")
                    End If
                    If param.Contains("SC") Then
                        WriteToLog("Procesando Llamadas de servicio...")
                        Impl.SyncServicesCalls()
                        WriteToLog("Llamadas de servicio procesadas...")
                    End If
                    If param.Contains("QT") Then
                        WriteToLog("Procesando Cotizaciones de ventas...")
                        Impl.SyncSalesQuotations()
                        WriteToLog("Cotizaciones de ventas procesadas...")
                    End If
                    If param.Contains("AC") Then
                        WriteToLog("Procesando Actividades...")
                        Impl.SyncActivities()
                        WriteToLog("Actividades procesadas...")
                    End If
                    WriteToLog("All Sync Done")
                    Exit Sub
                Else
                    WriteToLog("Problema con la conexion encontrado...")
                    WriteToLog("Intentando reconectar, espere un momento...")
                    ' A stop and start is used to reconnect. The previous disconnect date is
                    ' restored so this forced stop is not counted as today's scheduled disconnect,
                    ' and the end-of-window auto stop still happens.
                    Dim prevDisconnected As Date = LastDisconnected
                    btnStop_Click(Nothing, Nothing)
                    LastDisconnected = prevDisconnected
                    btnStart_Click(Nothing, Nothing)
                    Exit Sub
                End If
            End If
            WriteToLog("Nada que hacer....")
            Exit Sub
        End If

        WriteToLog("Debe Conectar Primero al ERP....")

    End Sub

    Private Sub pLogo_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles pLogo.DoubleClick
        Dim dresult As String
        dresult = MessageBox.Show("Desea Sincronicar Todos los Objetos Ahora?", "eSFA To ERP", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        If dresult = DialogResult.Yes Then
            RunInterface()
        End If
    End Sub

#Region "Inicio automatico"
    Private Function CheckProcess(ByVal titletext As String) As Boolean
        Dim success As Boolean = False
        Dim processcol As Process() = Process.GetProcesses()
        For Each p As Process In processcol
            ' Matches on the exact window title, which frmMain_Load builds from the configured
            ' databases and SyncParam.
            If p.MainWindowTitle = titletext Then
                success = True
                ShowWindow(p.MainWindowHandle, 9)
                Application.DoEvents()
                Exit For
            End If
        Next
        Return success

    End Function
    Private Declare Function ShowWindow Lib "user32" (ByVal handle As IntPtr, ByVal nCmdShow As Integer) As Integer


    Private Sub TProcess_Tick(sender As Object, e As EventArgs) Handles TProcess.Tick
        Dim currTime As DateTime = DateTime.Now
        ' Start and end are today's date at the configured hours and minutes; the window is
        ' assumed not to cross midnight.
        Dim startTime As DateTime = New Date(currTime.Year, currTime.Month, currTime.Day, My.Settings.StartHour, My.Settings.StartMinute, 0)
        Dim endTime As DateTime = New Date(currTime.Year, currTime.Month, currTime.Day, My.Settings.EndHour, My.Settings.EndMinute, 0)
        If SapConnected Then
            ' Timer runs happen only strictly inside the window; for example, with 07:00–19:00, a
            ' tick at 12:00 runs, while ticks at 07:00 exactly or 19:00 do not.
            If DateTime.Compare(currTime, startTime) > 0 AndAlso DateTime.Compare(currTime, endTime) < 0 Then
                WriteToLog("Ejecutando por Timer (" & My.Settings.ProcessTimer & " minutos) ")
                RunInterface()
            End If

            ' Compare's integer result is used as a Boolean. The branch therefore runs whenever
            ' LastDisconnected is not today's midnight, meaning no stop has been recorded today.
            ' It disconnects after endTime, but only when no run is busy.
            If DateTime.Compare(LastDisconnected, New Date(currTime.Year, currTime.Month, currTime.Day)) Then
                If DateTime.Compare(currTime, endTime) > 0 And Occupied = 0 Then
                    WriteToLog("Intentando desconectar automaticamente ...")
                    btnStop_Click(Nothing, Nothing)
                End If
            End If
        Else
            ' Same test for connects: reconnects once per day when the tick falls in [start, end).
            ' A successful connect sets LastConnected to today, which blocks further attempts
            ' until tomorrow; a failed connect leaves the date unchanged, so it is retried on
            ' later ticks.
            If DateTime.Compare(LastConnected, New Date(currTime.Year, currTime.Month, currTime.Day)) Then
                If DateTime.Compare(currTime, startTime) >= 0 AndAlso DateTime.Compare(currTime, endTime) < 0 Then
                    WriteToLog("Intentando conectar automaticamente ...")
                    btnStart_Click(Nothing, Nothing)
                End If
            End If

        End If
    End Sub
#End Region

End Class
