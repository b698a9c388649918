Imports System.IO

''' <summary>
''' A working copy of the sample simulator state (stubs/sim) for each test, named by FSUIPC_SIM.
''' </summary>
Module Sim
    Public ReadOnly StateFile As String = Path.Combine(Path.GetTempPath(), "ixletec-sim.txt")

    Public Sub Start()
        File.Copy("sim/sim.txt", StateFile, True)
        Environment.SetEnvironmentVariable("FSUIPC_SIM", StateFile)
        SetValue("3C00", "sim\B738\B738.air")
    End Sub

    Public Sub SetValue(address As String, value As String)
        Dim lines As List(Of String) = File.ReadAllLines(StateFile).Where(Function(l) Not l.StartsWith(address & " ")).ToList()
        lines.Add(address & " " & value)
        File.WriteAllLines(StateFile, lines)
    End Sub

    Public Function Value(address As String) As String
        Return File.ReadAllLines(StateFile).Last(Function(l) l.StartsWith(address & " ")).Substring(address.Length + 1)
    End Function
End Module
