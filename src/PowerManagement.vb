''' <summary>
''' Keeps the machine awake during the long cart run and gives that back after it.
''' Where kernel32 is absent (Mono on Linux) the calls do nothing.
''' </summary>
Public Module PowerManagement
    Private Const ES_CONTINUOUS As UInteger = &H80000000UI
    Private Const ES_SYSTEM_REQUIRED As UInteger = &H1UI
    Private Const ES_DISPLAY_REQUIRED As UInteger = &H2UI

    Private Declare Function SetThreadExecutionState Lib "kernel32" (ByVal esFlags As UInteger) As UInteger

    Public Sub DisablePowerSaving()
        SetState(ES_CONTINUOUS Or ES_SYSTEM_REQUIRED Or ES_DISPLAY_REQUIRED)
    End Sub

    Public Sub EnablePowerSaving()
        SetState(ES_CONTINUOUS)
    End Sub

    Private Sub SetState(ByVal esFlags As UInteger)
        Try
            SetThreadExecutionState(esFlags)
        Catch ex As DllNotFoundException
        Catch ex As EntryPointNotFoundException
        End Try
    End Sub
End Module
