' Stand-in for the WMPLib interop types of Windows Media Player, which Mono lacks.
' Only the members Go World calls: settings.mute, Ctlcontrols.play and Ctlcontrols.fastReverse.

Namespace WMPLib

    ''' <summary>The player's settings (AxWindowsMediaPlayer.settings).</summary>
    Public Interface IWMPSettings
        ''' <summary>True silences the sound; the stand-in shows "muted" in its status.</summary>
        Property mute As Boolean
    End Interface

    ''' <summary>The player's transport controls (AxWindowsMediaPlayer.Ctlcontrols).</summary>
    Public Interface IWMPControls
        ''' <summary>Plays the open file.</summary>
        Sub play()
        ''' <summary>Goes back to the start of the open file.</summary>
        Sub fastReverse()
    End Interface

End Namespace
