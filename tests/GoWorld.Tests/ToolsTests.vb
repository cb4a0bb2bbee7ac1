''' <summary>Job 11: Tools, backup and restore of GoWorldData, and its text read aloud.</summary>
Public Class ToolsTests

    <Fact>
    Public Sub BackupAndRestore()
        ' The whole scenario runs as one delegate handed to App.Run, so every step and assertion
        ' below happens inside it.
        App.Run(Sub()
                    ' The data file Custom3Name.txt starts as "Trucks", which gives backup and
                    ' restore a known value to compare against.
                    Dim main = App.Start(files:=New Dictionary(Of String, String) From {{"Custom3Name.txt", "Trucks"}})
                    Dim notes = GoWorld.My.MyProject.Forms.Notes
                    Dim tools = GoWorld.My.MyProject.Forms.Tools
                    App.Click(main.PicMyNotes)
                    ' Tools is reached only through Notes: clicking its drive picture is what
                    ' shows the Tools form.
                    App.Click(notes.picDrive)
                    Assert.True(tools.Visible)
                    App.Click(tools.Label1)
                    ' Clicking a label makes it speak its own text in lower case.
                    Assert.True(App.Said(tools.Label1.Text.ToLower()))
                    ' Restore is tried before any backup exists, so the missing-folder message is
                    ' heard; this step has to stay ahead of btnCopy1.
                    tools.btnCopy2.PerformClick()
                    Assert.True(App.Said("a backup folder does not exist at this time"))
                    tools.btnCopy1.PerformClick()
                    Assert.True(App.Said("backup copy complete."))
                    ' The backup goes to the path App.Data with "COPY" joined on as plain text,
                    ' not through Path.Combine.
                    Assert.Equal("Trucks", File.ReadAllText(Path.Combine(App.Data & "COPY", "Custom3Name.txt")))
                    ' Removing custom 3 resets its name to "ShortName", which gives the restore
                    ' something to undo.
                    main.MenuCustom3Remove.PerformClick()
                    Assert.Equal("ShortName", App.Read("Custom3Name.txt"))
                    tools.btnCopy2.PerformClick()
                    Assert.True(App.Said("restore from backup copy complete."))
                    Assert.Equal("Trucks", App.Read("Custom3Name.txt"))
                    ' Restore also refreshes the label on the main form, not only the file.
                    Assert.Equal("Trucks", main.lblCustom3.Text)
                    ' A folder named Extra.txt in the data path blocks copying the backup's
                    ' Extra.txt file, so the restore fails.
                    Directory.CreateDirectory(Path.Combine(App.Data, "Extra.txt"))
                    File.WriteAllText(Path.Combine(App.Data & "COPY", "Extra.txt"), "x")
                    tools.btnCopy2.PerformClick()
                    Assert.True(App.Said("restore from backup copy failed."))
                    ' A plain file put where the backup folder was stops the backup, so it reports
                    ' failure; the file is deleted afterwards.
                    Directory.Delete(App.Data & "COPY", True)
                    File.WriteAllText(App.Data & "COPY", "x")
                    tools.btnCopy1.PerformClick()
                    Assert.True(App.Said("backup copy failed."))
                    File.Delete(App.Data & "COPY")
                End Sub)
    End Sub
End Class
