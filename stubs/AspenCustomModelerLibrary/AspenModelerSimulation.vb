' Stand-in for the process modeler's automation library. The modeler is a host program that is
' not rebuilt here: this holds only the members that Form1 calls, and advances a five-tank model
' of its own while it runs.
Namespace AspenCustomModelerLibrary

    Public Class AspenModelerSimulation
        ' Each tank's outflow (m3/hr) for each m3 it holds, so the steady-state volume is the feed
        ' flow divided by it.
        Private Const OutflowPerVolume As Double = 1.0
        ' Simulated hours advanced by each step, and the real milliseconds between steps.
        Private Const StepHours As Double = 0.1
        Private Const StepMilliseconds As Integer = 100

        Public ReadOnly Flowsheet As New Flowsheet
        Public ReadOnly Application As ModelerApplication
        Private ReadOnly Clock As Threading.Timer

        Public Sub New()
            Application = New ModelerApplication(Me)
            Clock = New Threading.Timer(AddressOf Advance)
        End Sub

        ' Starts the simulation. Form1 only calls Run(False), which returns at once.
        Public Sub Run(ByVal Wait As Boolean)
            Clock.Change(StepMilliseconds, StepMilliseconds)
        End Sub

        Public Sub Pause()
            Clock.Change(Threading.Timeout.Infinite, Threading.Timeout.Infinite)
        End Sub

        Friend Sub Quit()
            Clock.Dispose()
        End Sub

        ' Tanks in series: each tank's outflow feeds the next one.
        Private Sub Advance(ByVal state As Object)
            Dim tanks() As Tank = {Flowsheet.tank1, Flowsheet.tank2, Flowsheet.tank3, Flowsheet.tank4, Flowsheet.tank5}
            Dim outflow As Double
            For i As Integer = 0 To tanks.Length - 1
                outflow = OutflowPerVolume * tanks(i).vol.Value
                tanks(i).vol.Value += (tanks(i).flowin.flow.Value - outflow) * StepHours
                If i < tanks.Length - 1 Then tanks(i + 1).flowin.flow.Value = outflow
            Next
        End Sub
    End Class

    Public Class ModelerApplication
        Private ReadOnly Simulation As AspenModelerSimulation

        Friend Sub New(ByVal simulation As AspenModelerSimulation)
            Me.Simulation = simulation
        End Sub

        Public Sub Quit()
            Simulation.Quit()
        End Sub
    End Class

    Public Class Flowsheet
        Public ReadOnly tank1 As New Tank, tank2 As New Tank, tank3 As New Tank, tank4 As New Tank, tank5 As New Tank
    End Class

    Public Class Tank
        Public ReadOnly vol As New Variable
        Public ReadOnly flowin As New Port
    End Class

    Public Class Port
        Public ReadOnly flow As New Variable
    End Class

    Public Class Variable
        Public Value As Double
    End Class

End Namespace

' Stand-in for the VB run-time's GetObject(PathName), whose COM binding does not exist here. It opens
' a model file, whose lines each give a variable's path below the flowsheet and its starting value,
' such as "tank1.vol 5", and returns a simulation that holds those values.
Public Module ModelerBinding
    Public Function GetObject(ByVal PathName As String) As AspenCustomModelerLibrary.AspenModelerSimulation
        Dim simulation As New AspenCustomModelerLibrary.AspenModelerSimulation
        Dim target As Object
        For Each line As String In IO.File.ReadAllLines(PathName)
            Dim fields() As String = line.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            If fields.Length = 2 Then
                target = simulation.Flowsheet
                For Each name As String In fields(0).Split("."c)
                    target = CallByName(target, name, CallType.Get)
                Next
                target.Value = Val(fields(1))
            End If
        Next
        Return simulation
    End Function
End Module
