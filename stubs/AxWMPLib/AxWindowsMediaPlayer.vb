' Stand-in for the Windows Media Player ActiveX control, which has no build off Windows.
' It plays nothing and connects nowhere: setting URL prints the address that would play, and
' settings.volume keeps the volume within 0..100. Only the members that Form1 uses are here.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        Private playing As String
        Private ReadOnly playerSettings As New PlayerSettings()

        Public Property OcxState As AxHost.State

        Public Property URL As String
            Get
                Return playing
            End Get
            Set(ByVal value As String)
                playing = value
                Console.WriteLine("AxWindowsMediaPlayer URL: " & value)
            End Set
        End Property

        Public ReadOnly Property settings As PlayerSettings
            Get
                Return playerSettings
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PlayerSettings
        Private level As Integer = 50

        Public Property volume As Integer
            Get
                Return level
            End Get
            Set(ByVal value As Integer)
                level = Math.Max(0, Math.Min(100, value))
            End Set
        End Property
    End Class

End Namespace
