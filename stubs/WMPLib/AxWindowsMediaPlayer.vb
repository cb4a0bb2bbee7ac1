' Stand-in for AxWMPLib.AxWindowsMediaPlayer, the Windows Media Player ActiveX control, which Mono
' lacks. No video is decoded and the file need not exist: the control paints the file's name and
' the player's state, e.g. "Playing ShowHide40seconds.wmv", "Playing Research.wmv (muted)", "Closed".
' Its StatusText property (not part of the real control) is that painted text, for tests.

Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace AxWMPLib

    ''' <summary>What ClickEvent passes to its handlers.</summary>
    Public Class _WMPOCXEvents_ClickEvent
    End Class

    Public Delegate Sub _WMPOCXEvents_ClickEventHandler(ByVal sender As Object, ByVal e As _WMPOCXEvents_ClickEvent)

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        Private Enum PlayState
            Ready
            Playing
            AtStart
            Closed
        End Enum

        Private _url As String = ""
        Private _state As PlayState = PlayState.Ready
        Private _mute As Boolean
        Private ReadOnly _settings As New PlayerSettings(Me)
        Private ReadOnly _controls As New PlayerControls(Me)

        ''' <summary>Raised when the control is clicked.</summary>
        Public Event ClickEvent As _WMPOCXEvents_ClickEventHandler

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
            BackColor = Color.Black
            ForeColor = Color.White
        End Sub

        ''' <summary>Kept as given (it may be Nothing); the stand-in has no saved state to read.</summary>
        Public Property OcxState As AxHost.State

        ''' <summary>Setting it opens that file and starts it; "" closes.</summary>
        Public Property URL As String
            Get
                Return _url
            End Get
            Set(ByVal value As String)
                _url = If(value, "")
                SetState(If(_url = "", PlayState.Closed, PlayState.Playing))
            End Set
        End Property

        Public ReadOnly Property settings As WMPLib.IWMPSettings
            Get
                Return _settings
            End Get
        End Property

        Public ReadOnly Property Ctlcontrols As WMPLib.IWMPControls
            Get
                Return _controls
            End Get
        End Property

        ''' <summary>Stops and closes the file; URL becomes "".</summary>
        Public Sub close()
            _url = ""
            SetState(PlayState.Closed)
        End Sub

        ''' <summary>Not part of the real control: the text it paints, for tests to read.</summary>
        Public ReadOnly Property StatusText As String
            Get
                Dim text As String
                Select Case _state
                    Case PlayState.Playing : text = "Playing " & FileName()
                    Case PlayState.AtStart : text = "At start " & FileName()
                    Case PlayState.Closed : text = "Closed"
                    Case Else : text = "Ready"
                End Select
                If _mute AndAlso (_state = PlayState.Playing OrElse _state = PlayState.AtStart) Then text &= " (muted)"
                Return text
            End Get
        End Property

        Private Function FileName() As String
            Dim cut As Integer = _url.LastIndexOfAny(New Char() {"/"c, "\"c})
            Return _url.Substring(cut + 1)
        End Function

        Private Sub SetState(ByVal state As PlayState)
            _state = state
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, StatusText, Font, ClientRectangle, ForeColor,
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or
                                  TextFormatFlags.WordBreak)
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            RaiseEvent ClickEvent(Me, New _WMPOCXEvents_ClickEvent())
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private Class PlayerSettings
            Implements WMPLib.IWMPSettings

            Private ReadOnly _owner As AxWindowsMediaPlayer

            Public Sub New(ByVal owner As AxWindowsMediaPlayer)
                _owner = owner
            End Sub

            Public Property mute As Boolean Implements WMPLib.IWMPSettings.mute
                Get
                    Return _owner._mute
                End Get
                Set(ByVal value As Boolean)
                    _owner._mute = value
                    _owner.Invalidate()
                End Set
            End Property
        End Class

        Private Class PlayerControls
            Implements WMPLib.IWMPControls

            Private ReadOnly _owner As AxWindowsMediaPlayer

            Public Sub New(ByVal owner As AxWindowsMediaPlayer)
                _owner = owner
            End Sub

            ''' <summary>Plays the open file; with no file open it does nothing.</summary>
            Public Sub play() Implements WMPLib.IWMPControls.play
                If _owner._url <> "" Then _owner.SetState(PlayState.Playing)
            End Sub

            ''' <summary>Goes back to the start and waits there for play; with no file open it does nothing.</summary>
            Public Sub fastReverse() Implements WMPLib.IWMPControls.fastReverse
                If _owner._url <> "" Then _owner.SetState(PlayState.AtStart)
            End Sub
        End Class

    End Class

End Namespace
