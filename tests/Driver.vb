''' <summary>
''' Drives a real Form1 on the test display: its controls by name, and pointer and key input
''' through xdotool.
''' </summary>
Public Class Driver
    Implements IDisposable

    Public ReadOnly Form As Form1

    Public Sub New()
        Form = New Form1()
        Form.Show()
        Pump(300)
    End Sub

    Public Function Find(Of T As Control)(ByVal name As String) As T
        Return CType(Form.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>The reading that ReadingValueLabel shows, in millimetres.</summary>
    Public Function Reading() As Integer
        Return CInt(CDbl(Find(Of Label)("ReadingValueLabel").Text) * 1000)
    End Function

    Public Sub Click(ByVal name As String)
        Find(Of Button)(name).PerformClick()
        Pump(20)
    End Sub

    ''' <summary>Brings the reading to mm with the step buttons, as a user would.</summary>
    Public Sub SetReading(ByVal mm As Integer)
        For Each down In {"Dm", "Ddm", "Dcm", "Dmm"}
            ' No reading needs more than nine presses of one button.
            For i = 1 To 9
                If Find(Of Button)(down).Enabled Then Click(down)
            Next
        Next
        Dim ups = {"Im", "Idm", "Icm", "Imm"}
        Dim sizes = {1000, 100, 10, 1}
        For k = 0 To 3
            For i = 1 To (mm \ sizes(k)) Mod 10
                Click(ups(k))
            Next
        Next
    End Sub

    ''' <summary>Screen point of a spot on a control, given in the control's own pixels.</summary>
    Public Function ScreenPoint(ByVal name As String, ByVal x As Integer, ByVal y As Integer) As Drawing.Point
        Return Find(Of Control)(name).PointToScreen(New Drawing.Point(x, y))
    End Function

    ''' <summary>Runs xdotool with the given arguments, then lets the form handle the events.</summary>
    Public Sub Xdo(ByVal args As String)
        Using p = Process.Start(New ProcessStartInfo("xdotool", args) With {.UseShellExecute = False})
            p.WaitForExit()
        End Using
        Pump(150)
    End Sub

    Public Sub MoveTo(ByVal point As Drawing.Point)
        Xdo(String.Format("mousemove {0} {1}", point.X, point.Y))
    End Sub

    ''' <summary>A left-button drag from a screen point through the given vertical moves.</summary>
    Public Sub Drag(ByVal start As Drawing.Point, ParamArray moves As Integer())
        MoveTo(start)
        Xdo("mousedown 1")
        For Each dy In moves
            start.Y += dy
            MoveTo(start)
        Next
        Xdo("mouseup 1")
    End Sub

    Public Shared Sub Pump(ByVal ms As Integer)
        Dim until = Date.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop While Date.Now < until
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Form.IsDisposed Then Form.Close()
        Pump(50)
    End Sub
End Class
