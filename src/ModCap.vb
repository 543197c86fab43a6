' Module-wide capture state. CaptureInformation holds one Active record grouping a camera Filter,
' a Capture object, counters, a video path, and compression, input and state indexes, and
' Dispositivos is a shared Filters instance.
Imports System.Data.OleDb
Imports DirectX.Capture
Imports WMPLib
Imports AxWMPLib
Friend Module ModCap
    Public CaptureInformation As Active
    Public Dispositivos As New Filters()
    Public Structure Active
        Dim Camera As Filter
        Dim CaptureInfo As Capture
        Dim Counter As Integer
        Dim CounterFrames As Integer
        Dim PathVideo As String
        Dim VideoCompressIndex As Integer
        Dim AudioCompressIndex As Integer
        Dim CapState As Integer
        Dim RecCounter As Short
        Dim InputAudioIndex As Integer
        Dim InputVideoIndex As Integer
    End Structure
End Module
