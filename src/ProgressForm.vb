''' <summary>
''' Shows a simulation's settings and progress: InitInfo copies the setup name, start time, step and
''' duration from a SimulationCls into text controls, and UpdateProgress sets the progress bar
''' position.
''' </summary>
Public Class ProgressForm

    Public Sub InitInfo(ByRef SimulationObj As SimulationCls)
        SetupName.Text = SimulationObj.SetupName

        InitialTime.Text = SimulationObj.InitialSimulationTime.ToString
        ' Steps under one second keep four decimals, so 0.25 shows as "0.2500 s" rather than "0
        ' s".
        If SimulationObj.SimulationStep < 1.0 Then
            SimStep.Text = SimulationObj.SimulationStep.ToString("#####0.0000 s")
        Else
            SimStep.Text = SimulationObj.SimulationStep.ToString("#####0 s")
        End If

        If SimulationObj.SimulationDuration < 1.0 Then
            SimDuration.Text = SimulationObj.SimulationDuration.ToString("#####0.0000 days")
        Else
            SimDuration.Text = SimulationObj.SimulationDuration.ToString("#####0 days")
        End If
    End Sub

    Public Sub UpdateProgress(ByVal percentage As Integer)
        ProgressBarControl1.Position = percentage
    End Sub
End Class
