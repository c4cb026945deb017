' Stand-in for AxKsOCX.AxVoice, the ActiveX wrapper of the KsOCX "Voice" speech control, which
' cannot be had here. It says nothing aloud: Go writes each part of the text on its own line to
' standard output, so a run shows what would be said.
Public Class AxVoice
    Inherits System.Windows.Forms.Control
    Implements System.ComponentModel.ISupportInitialize

    Public Property OcxState As System.Windows.Forms.AxHost.State

    ''' <summary>Speaks the text; callers join the parts to say with Chr(254).</summary>
    Public Sub Go(ByVal text As String)
        For Each part As String In text.Split(Chr(254))
            Console.WriteLine(part)
        Next
    End Sub

    ''' <summary>Stops what is being said; nothing is ever being said here.</summary>
    Public Sub Cancel()
    End Sub

    ''' <summary>Waits until saying ends; Go has ended saying by the time it returns here.</summary>
    Public Sub BusyWait()
    End Sub

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class
