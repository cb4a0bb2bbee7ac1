' Runs when the main form loads. It sizes and places the window, makes sure the GoWorldData folder
' exists and shows the version. If FirstTime.txt is missing, it runs first-time setup and stops
' there. Otherwise it loads note settings, gives a welcome when MyCountry is "W", then shows the
' form and starts the earth rotation.
Imports System.IO
Imports System.Speech.Synthesis
Imports WMPLib

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    Private saveTranKey As Object

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any step that throws is skipped silently, and loading goes on with the next line.
        On Error Resume Next


        saveTranKey = TransparencyKey
        addGrammar()
        lblDetected.Visible = False

        Height = 308
        Width = 647
        ' Centres the form across the screen. For a 1920-wide screen, 960 - 323.5 = 636.5, which
        ' rounds to 636 when assigned to Left.
        Left = ((My.Computer.Screen.Bounds.Width / 2) - (Width / 2))
        Top = 64

        ' lastleft and lasttop record this starting position.
        lastleft = Left : lasttop = Top
        TextBox.SelectionStart = 0

        ' Check directory does not exist. 
        If System.IO.Directory.Exists(ApplicationData & "\GoWorldData\") = False Then
            ' if it does not exist, create the directory. 
            System.IO.Directory.CreateDirectory(ApplicationData & "\GoWorldData\")
        End If

        lblVersion.Text = Version

        '*************************************
        ' This section checks to see if the program has been run before
        swFirstTime = "y"

        ' Check if file exists with its full path
        If File.Exists(ApplicationData & "\GoWorldData\FirstTime.txt") Then
        Else
            ' The rest of loading runs only once FirstTime.txt exists.
            FirstTime()
            '*************************************
            Exit Sub
        End If
        '*************************************

        Call LoadNotesSettings()

        ' Lets pending window messages, such as repaints, run before the next step.
        System.Windows.Forms.Application.DoEvents()

        Call Sleep(100)
        System.Windows.Forms.Application.DoEvents()

        If MyCountry = "W" Then
            playFanfare()
            speak("Welcome to the go world program.")

            TextBox.Text = Welcome

            Call Sleep(10)
            System.Windows.Forms.Application.DoEvents()
        End If

        TextBox.Select(0, 0)
        System.Windows.Forms.Application.DoEvents()
        Call ShowMe()

        Call RotateEarth()

    End Sub
End Class
