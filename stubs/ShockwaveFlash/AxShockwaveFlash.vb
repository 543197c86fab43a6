' Stand-in for the Shockwave Flash ActiveX control (AxShockwaveFlashObjects.AxShockwaveFlash)
' that ManageFiles.FileDetailsAndDrop.vb and test.vb use as the file player. There is no Flash here: a plain
' Control that shows nothing. FlashVars is kept; loading and playing the movie do nothing.
Imports System.ComponentModel

Namespace Global.AxShockwaveFlashObjects

    Public Class AxShockwaveFlash
        Inherits Control
        Implements ISupportInitialize

        Public Property FlashVars As String

        Public Sub LoadMovie(ByVal layer As Integer, ByVal url As String)
        End Sub

        Public Sub Play()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
