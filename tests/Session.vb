Imports System.IO
Imports System.Net
Imports System.Reflection

''' <summary>
''' Each test starts the airline service stand-in afresh (its records as shipped) and a new session
''' of the program: a new main form, shown, with no pilot data loaded.
''' </summary>
Module Session
    Private service As Process
    Private port As Integer = 8700

    Public Sub StartService()
        If service Is Nothing Then AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() StopService()
        StopService()
        port += 1
        service = Process.Start(New ProcessStartInfo("mono", "SkyLedger.exe " & port) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory})
        service.StandardOutput.ReadLine()
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & port)
    End Sub

    Private Sub StopService()
        If service IsNot Nothing AndAlso Not service.HasExited Then service.Kill() : service.WaitForExit()
    End Sub

    Public Function NewForm() As IXLETEC.frmMain
        IXLETEC.FSUIPC_Close()
        IXLETEC.My.MyProject.Forms.frmMain = Nothing
        Array.Clear(IXLETEC.myData, 0, IXLETEC.myData.Length)
        Dim main As IXLETEC.frmMain = IXLETEC.My.MyProject.Forms.frmMain
        main.Show()
        Return main
    End Function

    Public Function LogIn(user As String, password As String, Optional remember As Boolean = False) As IXLETEC.frmMain
        StartService()
        Dim main As IXLETEC.frmMain = NewForm()
        main.chkRemember.Checked = remember
        main.txtPnlLoginUN.Text = user
        main.txtPnlLoginPW.Text = password
        main.cmdPnlLoginLG.PerformClick()
        Return main
    End Function

    ''' <summary>Selects the grid's row whose first cell holds the id, then clicks the grid.</summary>
    Public Sub ClickRow(grid As DataGridView, id As Integer)
        For Each row As DataGridViewRow In grid.Rows
            If CInt(row.Cells(0).Value) = id Then grid.CurrentCell = row.Cells(0) : row.Selected = True
        Next
        Raise(grid, "Click")
    End Sub

    ''' <summary>Raises the control's or timer's event as the user or the timer would.</summary>
    Public Sub Raise(target As Object, eventName As String)
        target.GetType().GetMethod("On" & eventName, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    Public Sub Tick(timer As Timer)
        Raise(timer, "Tick")
    End Sub

    ''' <summary>Answers the message boxes that open while the action runs, in turn.</summary>
    Public Sub Answering(answers As DialogResult(), action As Action)
        Dim pending As New Queue(Of DialogResult)(answers)
        Dim answered As New List(Of Form)
        Dim closer As New Timer With {.Interval = 100, .Enabled = True}
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                        If TypeOf f IsNot IXLETEC.frmMain AndAlso Not answered.Contains(f) AndAlso pending.Count > 0 Then
                                            answered.Add(f)
                                            f.DialogResult = pending.Dequeue()
                                        End If
                                    Next
                                End Sub
        Try
            action()
        Finally
            closer.Dispose()
        End Try
        Assert.Empty(pending)
    End Sub

    Public Function Column(grid As DataGridView, index As Integer) As String()
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(index).Value)).ToArray()
    End Function
End Module

Module Flights
    ''' <summary>Logs in, picks the flight from the location list and continues to the preflight page.</summary>
    Public Function Preflight(user As String, password As String, schid As Integer) As IXLETEC.frmMain
        Dim main As IXLETEC.frmMain = LogIn(user, password)
        main.cmdNewFlight.PerformClick()
        ClickRow(main.DGVLocationFlights, schid)
        main.cmdContinueFlight.PerformClick()
        main.tmrOpenFSUIPC.Enabled = False
        Return main
    End Function

    ''' <summary>As Preflight, with the sample simulator found, ready and at the airport.</summary>
    Public Function ReadyToStart(user As String, password As String, schid As Integer) As IXLETEC.frmMain
        Dim main As IXLETEC.frmMain = Preflight(user, password, schid)
        Sim.Start()
        Tick(main.tmrOpenFSUIPC)
        Tick(main.tmrCheckRdy)
        Return main
    End Function

    ''' <summary>From the weights page: engines off, engines on (block out), taxi, lift-off at 150 kt, past 35 ft at 160 kt.</summary>
    Public Function Airborne() As IXLETEC.frmMain
        Dim main As IXLETEC.frmMain = ReadyToStart("jdoe", "pilot123", 11)
        main.cmdStartFlight.PerformClick()
        main.cmdFlightReady.PerformClick()
        Tick(main.tmrCheckEng)
        Tick(main.tmrCheckEng)
        Sim.SetValue("0894", "1")
        Sim.SetValue("092C", "1")
        Tick(main.tmrCheckEng)
        Tick(main.tmrBeforeTakeoff)
        Sim.SetValue("0366", "0")
        Sim.SetValue("02BC", CStr(150 * 128))
        Tick(main.tmrBeforeTakeoff)
        Sim.SetValue("31E4", CStr(15 * 65536))
        Sim.SetValue("02BC", CStr(160 * 128))
        Tick(main.tmrBeforeTakeoff)
        Return main
    End Function

    ''' <summary>A tick on short final at 140 kt, then on the ground at 10 kt: touchdown and taxi in.</summary>
    Public Sub Land(main As IXLETEC.frmMain)
        Sim.SetValue("02B4", CStr(72 * 65536))
        Tick(main.tmrTrackFlight)
        Sim.SetValue("0366", "1")
        Sim.SetValue("31E4", "0")
        Sim.SetValue("02B4", CStr(5 * 65536))
        Tick(main.tmrTrackFlight)
    End Sub
End Module
