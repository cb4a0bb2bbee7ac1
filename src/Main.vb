' Holds the state of the main window of a voice-driven browsing tool: two speech synthesizers, a
' speech recognition engine, and the parts of an SRGS grammar whose phrase list holds "launch",
' "go", "my" and a few other commands. Every field initializer runs when the form is constructed,
' before the constructor body calls InitializeComponent, so the speech objects, environment paths
' and phrase list exist before any designer code runs. Most fields are declared with Dim and no
' type, so they are Object-typed, and arithmetic or comparisons on them are late-bound. Dispose
' releases the designer component container first and the base form after it.
Imports System
Imports System.Environment
Imports System.Security.Permissions
Imports System.Media
Imports System.Threading
Imports System.Type
Imports AxWMPLib
Imports System.Speech.Synthesis
Imports System.Speech
Imports System.Diagnostics
''' <summary>
''' Go World
''' Explore international countries via voice commands
''' Version 1.2.0 Added Speaking Machines
''' </summary>

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stays Nothing unless something assigns it, which is why Dispose tests it before disposing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Public Sub New()

        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Disposing is True for an explicit Dispose call and False during finalization, and only in
    ''' the first case are the managed components released.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is torn down even if disposing the container
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Public Version = "v 1.2.0"
    ''' <summary>
    ''' Each SpeechSynthesizer instance keeps its own voice, rate and output settings, so the two
    ''' can be configured independently.
    ''' </summary>
    Dim synth As New SpeechSynthesizer()
    Dim replier As New SpeechSynthesizer()
    ''' <summary>
    ''' WithEvents lets Handles clauses in this class bind to the engine's recognition events.
    ''' </summary>
    Private WithEvents sr As New System.Speech.Recognition.SpeechRecognitionEngine()
    Private gram As New System.Speech.Recognition.SrgsGrammar.SrgsDocument()
    ''' <summary>
    ''' The rule is created with the id "Rules", which is how other SRGS rules would refer to it.
    ''' </summary>
    Private gramRule As System.Speech.Recognition.SrgsGrammar.SrgsRule = New System.Speech.Recognition.SrgsGrammar.SrgsRule("Rules")
    ''' <summary>
    ''' Each string becomes one alternative, and an utterance matches only as a whole phrase, so
    ''' "USA" and "go USA" are separate commands.
    ''' </summary>
    Private gramSingle As New System.Speech.Recognition.SrgsGrammar.SrgsOneOf(
                            "launch google", _
                            "launch youtube", _
                            "launch bing", _
                            "launch wikipedia", _
                            "launch yahoo", _
                            "launch CNN", _
                            "launch chase bank", _
                            "launch craigslist", _
                            "launch sports", _
                            "launch ESPN", _
                            "launch go disney", _
                            "launch disney", _
                            "launch IMDB", _
                            "launch imgur", _
                            "launch paypal", _
                            "launch tumblr", _
                            "launch walmart", _
                            "launch weather", _
                            "launch the guardian", _
                            "launch wells fargo", _
                            "launch new york times", _
                            "launch huffington post", _
                            "launch forbes", _
                            "launch wells fargo", _
                            "launch citi bank", _
                            "launch best buy", _
                            "launch target", _
                            "launch amazon", _
                            "launch ask", _
                            "launch ebay", _
                            "launch facebook", _
                            "launch fox news", _
                            "launch instagram", _
                            "launch linked in", _
                            "launch microsoft", _
                            "launch MSN", _
                            "launch pinterest", _
                            "launch home depot", _
                            "launch ikea", _
                            "launch zillow", _
                            "launch netflix", _
                            "launch reddit", _
                            "launch twitter", _
                            "launch bank of america", _
                            "USA", _
                            "go antarctica", _
                            "go australia", _
                            "go brazil", _
                            "go canada", _
                            "go great britain", _
                            "go netherlands", _
                            "go china", _
                            "go france", _
                            "go germany", _
                            "go india", _
                            "go italy", _
                            "go japan", _
                            "go mexico", _
                            "go nigeria", _
                            "go russia", _
                            "go spain", _
                            "go USA", _
                            "thank you", _
                            "go world", _
                            "read to me", _
                            "my notes", _
                            "my desktop", _
                            "my PC", _
                            "my computer", _
                            "my mail")
    ''' <summary>
    ''' Read once at construction, and Nothing if the HOMEDRIVE variable is not set.
    ''' </summary>
    Public HomeDrive = Environment.GetEnvironmentVariable("HOMEDRIVE")
    ''' <summary>
    ''' These paths are captured once at construction, so later environment changes are not seen.
    ''' </summary>
    Public LocalApplicationData = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
    Public UserPath = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile)
    Public UserName = Environment.UserName
    ''' <summary>
    ''' A string flag holding "y" rather than a Boolean, so any test must compare text.
    ''' </summary>
    Dim swFirstTime = "y"
    Dim swShowMe = ""
    Public ApplicationData = System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
    ''' <summary>
    ''' Without As clauses these are Object holding boxed Integers, and arithmetic on them is
    ''' resolved at run time.
    ''' </summary>
    Dim delay = 100
    Dim delta = 2
    Dim CountryTop = 177
#Region " Systems Bar "
#Region "Menu Bar"

#End Region

#Region " Move Form "
    ''' <summary>
    ''' The drag-tracking fields start with drag False and zero offsets, except lasttop, which
    ''' starts at 32.
    ''' </summary>
    Dim lastleft = 0
    Dim lasttop = 32
    Dim drag = False
    Dim mousex = 0
    Dim mousey = 0
#End Region

#Region " Colors "
    Dim enterColor = Color.Black
    Dim leaveColor = Color.FromArgb(64, 64, 64)
    ''' <summary>
    ''' Declared with no initializer, so it is Nothing until something assigns it.
    ''' </summary>
    Dim colorValue
#End Region
#End Region

#Region " Commands & Buttons "
#Region " Flash Buttons "
    ''' <summary>
    ''' The counters do not all start at zero: cnt92, cnt91, cnt85 and cnt83 each have a nonzero
    ''' start value.
    ''' </summary>
    Dim cnt99 = 0
    Dim cnt96 = 0
    Dim cnt92 = 90
    Dim cnt91 = 89

    Dim cnt89 = 0
    Dim cnt88 = 0
    Dim cnt87 = 0
    Dim cnt86 = 0
    Dim cnt85 = 83
    Dim cnt84 = 0
    Dim cnt83 = 81
    Dim cnt82 = 0
    Dim cnt81 = 0
    Dim cnt80 = 0

    Dim cnt76 = 0
    Dim cnt77 = 0
    Dim cnt78 = 0
    Dim cnt79 = 0

#Region "monitor voice commands"

#End Region
#End Region
#End Region
#Region "start GoWorld"
    ''' <summary>
    ''' First Time Running & MyCountry
    ''' World Globe is default MyCountry
    ''' </summary>
    Dim MyCountry = "W"
    ''' <summary>
    ''' This fixed text is available for the synthesizers to speak.
    ''' </summary>
    Dim Welcome = "Welcome to Go World."
#End Region
#Region "define Beep & Text"
    ''' <summary>
    ''' Starts empty, so code reading it must handle the case where no mail choice has been made.
    ''' </summary>
    Dim MyMailChoice = ""
    ''' <summary>
    ''' These hold literal label text ("URL", "ShortName", "Notes") and not data values.
    ''' </summary>
    Dim URLtext = "URL"
    Dim ShortNametext = "ShortName"
    Dim Notestext = "Notes"
    Dim MySelectedText = ""

#End Region

#Region "start speech grammar"

#End Region
#Region "startup"

#End Region

End Class
