' Stand-in for the flight simulator behind the FSUIPC interface (a host program that is not to be
' had here). The simulator's state is a text file named by the environment variable FSUIPC_SIM:
' one offset a line, the hex address, then the raw value held there (a number in decimal or 0x hex,
' or for a string offset the rest of the line). A line starting with # is a comment. Process
' writes the values set since the last Process of its group into the file, then reads every Offset
' of the group from it, so a person flies the simulator by editing the file.
Imports System.Collections.Generic
Imports System.Globalization
Imports System.IO

Public Enum FSUIPCError
    FSUIPC_ERR_OPEN
    FSUIPC_ERR_REGMSG
    FSUIPC_ERR_ATOM
    FSUIPC_ERR_MAP
    FSUIPC_ERR_VIEW
    FSUIPC_ERR_VERSION
    FSUIPC_ERR_WRONGFS
    FSUIPC_ERR_NOTOPEN
    FSUIPC_ERR_NODATA
    FSUIPC_ERR_TIMEOUT
    FSUIPC_ERR_SENDMSG
    FSUIPC_ERR_DATA
    FSUIPC_ERR_RUNNING
    FSUIPC_ERR_SIZE
    FSUIPC_ERR_NODLL
End Enum

Public Class FSUIPCException
    Inherits Exception

    Public ReadOnly Property FSUIPCErrorCode As FSUIPCError

    Public Sub New(code As FSUIPCError, message As String)
        MyBase.New(message)
        FSUIPCErrorCode = code
    End Sub
End Class

Public MustInherit Class OffsetBase
    Friend ReadOnly Address As Integer
    Friend ReadOnly Group As String
    Friend Pending As Boolean

    Protected Sub New(group As String, address As Integer)
        Me.Group = group
        Me.Address = address
        FSUIPCConnection.Offsets.Add(Me)
    End Sub

    Friend MustOverride Sub Load(text As String)
    Friend MustOverride Function Save() As String
End Class

Public Class Offset(Of T)
    Inherits OffsetBase

    Private current As T

    Public Sub New(address As Integer)
        MyBase.New(Nothing, address)
        Load(Nothing)
    End Sub

    Public Sub New(address As Integer, length As Integer)
        Me.New(address)
    End Sub

    Public Sub New(group As String, address As Integer)
        MyBase.New(group, address)
        Load(Nothing)
    End Sub

    Public Property Value As T
        Get
            Return current
        End Get
        Set(value As T)
            current = value
            Pending = True
        End Set
    End Property

    Friend Overrides Sub Load(text As String)
        If GetType(T) Is GetType(String) Then
            current = CType(CObj(If(text, "").Replace("\n", vbLf)), T)
        ElseIf String.IsNullOrEmpty(text) Then
            current = Nothing
        ElseIf GetType(T) Is GetType(Double) Then
            current = CType(CObj(Double.Parse(text, CultureInfo.InvariantCulture)), T)
        Else
            Dim raw As Long = If(text.StartsWith("0x", StringComparison.OrdinalIgnoreCase),
                                 Convert.ToInt64(text.Substring(2), 16), Long.Parse(text, CultureInfo.InvariantCulture))
            Dim bytes As Byte() = BitConverter.GetBytes(raw)
            Select Case Type.GetTypeCode(GetType(T))
                Case TypeCode.Byte : current = CType(CObj(bytes(0)), T)
                Case TypeCode.Int16 : current = CType(CObj(BitConverter.ToInt16(bytes, 0)), T)
                Case TypeCode.Int32 : current = CType(CObj(BitConverter.ToInt32(bytes, 0)), T)
                Case Else : current = CType(CObj(raw), T)
            End Select
        End If
    End Sub

    Friend Overrides Function Save() As String
        If GetType(T) Is GetType(String) Then
            Return CStr(CObj(current)).Split(ChrW(0))(0).Replace(vbCr, "").Replace(vbLf, "\n")
        End If
        Return Convert.ToString(current, CultureInfo.InvariantCulture)
    End Function
End Class

Public NotInheritable Class FSUIPCConnection
    Friend Shared ReadOnly Offsets As New List(Of OffsetBase)
    Private Shared simFile As String

    Public Shared Sub Open()
        If simFile IsNot Nothing Then Throw New FSUIPCException(FSUIPCError.FSUIPC_ERR_OPEN, "FSUIPC link is already open")
        Dim path As String = Environment.GetEnvironmentVariable("FSUIPC_SIM")
        If String.IsNullOrEmpty(path) OrElse Not File.Exists(path) Then
            Throw New FSUIPCException(FSUIPCError.FSUIPC_ERR_NODLL, "No simulator state file (FSUIPC_SIM)")
        End If
        simFile = path
    End Sub

    Public Shared Sub Close()
        simFile = Nothing
    End Sub

    Public Shared Sub Process()
        Process(Nothing)
    End Sub

    Public Shared Sub Process(group As String)
        If simFile Is Nothing Then Throw New FSUIPCException(FSUIPCError.FSUIPC_ERR_NOTOPEN, "FSUIPC link is not open")
        Dim lines As New List(Of String)(File.ReadAllLines(simFile))
        Dim members As List(Of OffsetBase) = Offsets.FindAll(Function(o) o.Group = group)
        Dim written As Boolean = False
        For Each o As OffsetBase In members.FindAll(Function(m) m.Pending)
            Dim line As String = o.Address.ToString("X4") & " " & o.Save()
            Dim at As Integer = lines.FindIndex(Function(l) AddressOf_(l) = o.Address)
            If at < 0 Then lines.Add(line) Else lines(at) = line
            o.Pending = False
            written = True
        Next
        If written Then File.WriteAllLines(simFile, lines)
        For Each o As OffsetBase In members
            Dim found As String = lines.Find(Function(l) AddressOf_(l) = o.Address)
            Dim text As String = Nothing
            If found IsNot Nothing Then
                text = found.Trim().Substring(found.Trim().IndexOf(" "c) + 1).Trim()
                If TypeOf o IsNot Offset(Of String) Then text = text.Split(" "c, ControlChars.Tab)(0)
            End If
            o.Load(text)
        Next
    End Sub

    ' The address a line of the state file holds, or -1 for a comment, a blank or a line without a value.
    Private Shared Function AddressOf_(line As String) As Integer
        Dim t As String = line.Trim()
        Dim value As Integer
        If t.StartsWith("#") OrElse t.IndexOf(" "c) < 1 Then Return -1
        If Integer.TryParse(t.Substring(0, t.IndexOf(" "c)), NumberStyles.HexNumber, CultureInfo.InvariantCulture, value) Then Return value
        Return -1
    End Function
End Class
