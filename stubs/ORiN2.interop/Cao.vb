' Stand-in for the CAO engine and the robot controller, which this machine lacks. It holds only the
' members frmMain calls. The controller's P and F variables live in a text file named after the
' controller (RC0.txt) in the folder the program is started from, a line a variable, e.g.
' "P10=100,200,300,0,0,0,5" and "F3=12.5", in the invariant culture.
Imports System.Globalization
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions

Namespace CAO

    Public Interface CaoEngine
        ReadOnly Property Workspaces As CaoWorkspaces
    End Interface

    Public Class CaoEngineClass
        Implements CaoEngine

        Private ReadOnly m_workspaces As New CaoWorkspaces

        Public ReadOnly Property Workspaces As CaoWorkspaces Implements CaoEngine.Workspaces
            Get
                Return m_workspaces
            End Get
        End Property
    End Class

    Public Class CaoWorkspaces
        Private ReadOnly m_workspace As New CaoWorkspace

        ' The engine has one workspace, at index 0.
        Public Function Item(ByVal index As Object) As CaoWorkspace
            If CInt(index) <> 0 Then Throw New ArgumentOutOfRangeException("index", index, "The engine has only workspace 0.")
            Return m_workspace
        End Function
    End Class

    ''' <summary>
    ''' The real workspace and controller are COM objects, and frmMain releases them with
    ''' Marshal.ReleaseComObject. Deriving from this ComImport class, with the creation callback
    ''' below, makes the runtime treat the stand-in's objects as COM objects too.
    ''' </summary>
    <ComImport(), Guid("5B6E2D1C-3F4A-4C8B-9E7D-2A1F0C6B8D34")> _
    Public Class CaoComObject
    End Class

    ' Kept out of the ComImport class, whose own methods the runtime would take for COM calls.
    Friend Module CaoComIdentity
        Friend Function CreateUnknown(ByVal aggregator As IntPtr) As IntPtr
            Return Marshal.GetIUnknownForObject(New Object)
        End Function
    End Module

    Public Class CaoWorkspace
        Inherits CaoComObject

        Private ReadOnly m_controllers As New CaoControllers

        Shared Sub New()
            ExtensibleClassFactory.RegisterObjectCreationCallback(AddressOf CreateUnknown)
        End Sub

        Public ReadOnly Property Controllers As CaoControllers
            Get
                Return m_controllers
            End Get
        End Property

        ' The option is "Conn=" and a connection parameter: "eth:" and an IP address, or "com:"
        ' and a port number with optional settings, such as "com:1:38400:N:8:1".
        Public Function AddController(ByVal name As String, ByVal provider As String, ByVal machine As String, ByVal options As String) As CaoController
            Dim conn As String = Regex.Replace(options, "^Conn=", "")
            Dim address As Net.IPAddress = Nothing
            Dim isEth As Boolean = Regex.IsMatch(conn, "^eth:\d{1,3}(\.\d{1,3}){3}$") AndAlso Net.IPAddress.TryParse(conn.Substring(4), address)
            If Not isEth AndAlso Not Regex.IsMatch(conn, "^com:\d+(:|$)") Then
                Throw New ArgumentException("Invalid connection parameter '" & conn & "'.")
            End If
            Dim controller As New CaoController(name)
            m_controllers.Add(controller)
            Return controller
        End Function
    End Class

    Public Class CaoControllers
        Inherits List(Of CaoController)
    End Class

    Public Class CaoController
        Inherits CaoComObject

        Private ReadOnly m_memoryFile As String
        Private ReadOnly m_memory As New Dictionary(Of String, Single())
        Private ReadOnly m_variables As New CaoVariables
        Private m_pathLibReady As Boolean

        Shared Sub New()
            ExtensibleClassFactory.RegisterObjectCreationCallback(AddressOf CreateUnknown)
        End Sub

        Friend Sub New(ByVal name As String)
            m_memoryFile = Path.Combine(Directory.GetCurrentDirectory(), name & ".txt")
            If Not File.Exists(m_memoryFile) Then Return
            For Each line As String In File.ReadAllLines(m_memoryFile)
                Dim parts() As String = line.Split("="c)
                If parts.Length = 2 Then
                    m_memory(parts(0).Trim().ToUpperInvariant()) = Array.ConvertAll(parts(1).Split(","c), Function(s) Single.Parse(s, CultureInfo.InvariantCulture))
                End If
            Next
        End Sub

        Public ReadOnly Property Variables As CaoVariables
            Get
                Return m_variables
            End Get
        End Property

        ' "@VERSION" gives the stand-in's version; "P*" and "F*" are one handle each, whose ID
        ' picks the index of the P or F variable.
        Public Function AddVariable(ByVal name As String, ByVal options As String) As CaoVariable
            If name <> "@VERSION" AndAlso name <> "P*" AndAlso name <> "F*" Then
                Throw New ArgumentException("Unknown variable '" & name & "'.")
            End If
            Dim variable As New CaoVariable(Me, name)
            m_variables.Add(variable)
            Return variable
        End Function

        Friend Function ReadValue(ByVal kind As Char, ByVal index As Integer) As Object
            Dim stored As Single() = Nothing
            If Not m_memory.TryGetValue(kind & index, stored) Then
                stored = New Single(If(kind = "P"c, 6, 0)) {}
            End If
            If kind = "F"c Then Return stored(0)
            Return stored.Clone()
        End Function

        Friend Sub WriteValue(ByVal kind As Char, ByVal index As Integer, ByVal value As Object)
            If kind = "F"c Then
                m_memory(kind & index) = New Single() {CSng(value)}
            Else
                m_memory(kind & index) = Array.ConvertAll(CType(value, Object()), Function(o) CSng(o))
            End If
            Dim lines As New List(Of String)
            For Each pair As KeyValuePair(Of String, Single()) In m_memory
                lines.Add(pair.Key & "=" & String.Join(",", Array.ConvertAll(pair.Value, Function(v) v.ToString(CultureInfo.InvariantCulture))))
            Next
            File.WriteAllLines(m_memoryFile, lines)
        End Sub

        ' "GenerateNonStopPath" takes {points, areas, count, ext speed, factor, method}, each point
        ' in 12 slots (X, Y, Z, RX, RY, RZ, FIG, J7, J8, speed rate, path mode, tool). The plain path
        ' is the first count points with a midpoint inserted between each neighbouring pair.
        Public Function Execute(ByVal command As String, Optional ByVal param As Object = Nothing) As Object
            Select Case command
                Case "InitNonStopPathLib"
                    m_pathLibReady = True
                    Return Nothing
                Case "GenerateNonStopPath"
                    If Not m_pathLibReady Then Throw New InvalidOperationException("InitNonStopPathLib has not been executed.")
                    Dim points As Object() = param(0)
                    Dim count As Integer = CInt(param(2))
                    Dim path As New List(Of Object)
                    For i As Integer = 0 To count - 1
                        If i > 0 Then
                            Dim before As Object() = points(i - 1)
                            Dim middle As Object() = before.Clone()
                            For Each slot As Integer In New Integer() {0, 1, 2, 3, 4, 5, 7, 8}
                                middle(slot) = (CSng(before(slot)) + CSng(points(i)(slot))) / 2.0!
                            Next
                            path.Add(middle)
                        End If
                        path.Add(points(i))
                    Next
                    Return path.ToArray()
                Case Else
                    Throw New ArgumentException("Unknown command '" & command & "'.")
            End Select
        End Function
    End Class

    Public Class CaoVariables
        Inherits List(Of CaoVariable)
    End Class

    Public Class CaoVariable
        Private ReadOnly m_controller As CaoController
        Private ReadOnly m_name As String
        Private m_id As Integer

        Friend Sub New(ByVal controller As CaoController, ByVal name As String)
            m_controller = controller
            m_name = name
        End Sub

        Public Property ID As Integer
            Get
                Return m_id
            End Get
            Set(ByVal value As Integer)
                m_id = value
            End Set
        End Property

        Public Property Value As Object
            Get
                If m_name = "@VERSION" Then Return "CAO stand-in 1.0"
                Return m_controller.ReadValue(m_name(0), m_id)
            End Get
            Set(ByVal value As Object)
                m_controller.WriteValue(m_name(0), m_id, value)
            End Set
        End Property
    End Class
End Namespace
