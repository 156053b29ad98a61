' Stand-in for Windows Media Player's ActiveX control (AxWMPLib), which cannot be had here.
' It shows no picture: it keeps only the position clock that the form reads and sets.
Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        Private fileUrl As String = ""

        Public Sub New()
            settings = New WMPSettings(Me)
            Ctlcontrols = New WMPControls(Me)
        End Sub

        Public Property OcxState As AxHost.State
        Public Property stretchToFit As Boolean
        Public ReadOnly Property settings As WMPSettings
        Public ReadOnly Property Ctlcontrols As WMPControls

        Public Event PositionChange(sender As Object, e As _WMPOCXEvents_PositionChangeEvent)

        ''' <summary>Loads the file at position 0 without playing it.</summary>
        Public Property URL As String
            Get
                Return fileUrl
            End Get
            Set(value As String)
                ' Because stop() resets the clock, a new URL always leaves the player paused at 0;
                ' the real control, with its default settings.autoStart of true, starts playing
                ' the newly set file.
                Ctlcontrols.stop()
                fileUrl = value
            End Set
        End Property

        Friend Sub OnPositionChange(oldPosition As Double, newPosition As Double)
            RaiseEvent PositionChange(Me, New _WMPOCXEvents_PositionChangeEvent(oldPosition, newPosition))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

    Public Class WMPSettings

        Private ReadOnly player As AxWindowsMediaPlayer
        Private playRate As Double = 1.0

        Friend Sub New(owner As AxWindowsMediaPlayer)
            player = owner
        End Sub

        ''' <summary>Seconds of video per second of play; a change counts from now on.</summary>
        Public Property rate As Double
            Get
                Return playRate
            End Get
            Set(value As Double)
                player.Ctlcontrols.Hold()
                playRate = value
            End Set
        End Property

        ''' <summary>
        ''' Only "Rate" with a file loaded gives True, and every other item gives False here; the
        ''' real settings object also reports on other items, such as "Balance".
        ''' </summary>
        Public Function isAvailable(item As String) As Boolean
            Return item = "Rate" AndAlso player.URL <> ""
        End Function

    End Class

    Public Class WMPControls

        Private ReadOnly player As AxWindowsMediaPlayer
        Private ReadOnly clock As New Diagnostics.Stopwatch()
        Private heldPosition As Double = 0.0

        Friend Sub New(owner As AxWindowsMediaPlayer)
            player = owner
        End Sub

        Public Property currentPosition As Double
            Get
                Return heldPosition + clock.Elapsed.TotalSeconds * player.settings.rate
            End Get
            Set(value As Double)
                Dim oldPosition As Double = currentPosition
                Hold()
                heldPosition = Math.Max(0.0, value)
                player.OnPositionChange(oldPosition, heldPosition)
            End Set
        End Property

        ''' <summary>Folds the time played so far into the held position; a running clock goes on.</summary>
        Friend Sub Hold()
            heldPosition = currentPosition
            If clock.IsRunning Then clock.Restart() Else clock.Reset()
        End Sub

        Public Sub play()
            If player.URL <> "" Then clock.Start()
        End Sub

        Public Sub pause()
            clock.Stop()
            Hold()
        End Sub

        Public Sub [stop]()
            clock.Reset()
            heldPosition = 0.0
        End Sub

    End Class

    Public Class _WMPOCXEvents_PositionChangeEvent

        Public ReadOnly oldPosition As Double
        Public ReadOnly newPosition As Double

        Public Sub New(oldPosition As Double, newPosition As Double)
            Me.oldPosition = oldPosition
            Me.newPosition = newPosition
        End Sub

    End Class

End Namespace
