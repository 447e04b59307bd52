Imports System.Runtime.CompilerServices

''' <summary>
''' Points the program's server setting at the stand-in that tests/run started (CALVENEX_SERVER),
''' then opens the program's shared connection once.
''' </summary>
Public Module Server
    Public Sub Connect()
        Calvenex.My.MySettings.Default.SERVER = Environment.GetEnvironmentVariable("CALVENEX_SERVER")
        OpenShared()
    End Sub

    ' Kept apart so that M_L_VAR builds its connection only after the setting is made.
    <MethodImpl(MethodImplOptions.NoInlining)>
    Private Sub OpenShared()
        If cn.State <> ConnectionState.Open Then cn.Open()
    End Sub
End Module
