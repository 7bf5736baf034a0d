''' <summary>
''' Checks that lists, options and window size persist in the AppData folder between runs, and that
''' a list can go out to a file and come back.
''' </summary>
Public Class ListFileTests

    <Fact>
    Sub StartRestoresTheListsKeptInAppData()
        ' The first run points XDG_CONFIG_HOME at a new folder; the second, opened with
        ' fresh:=False, reads the template list written there with its CRLF and Cyrillic intact.
        Ui.Open().Dispose()
        File.WriteAllText(Ui.DataFile("TemplateList.txt"), "buy *" & vbCrLf & "купить *", Text.Encoding.UTF8)
        Using form = Ui.Open(fresh:=False)
            Assert.True(form.Visible)
            Assert.Equal("buy *" & vbCrLf & "купить *", Ui.Pane(form, "TemplateList").Text)
        End Using
    End Sub

    <Fact>
    Sub ListsTypedInOneRunAreBackInTheNext()
        Using form = Ui.Open()
            Ui.Pane(form, "FilterList").Text = "cheap" & vbLf & "free"
        End Using
        Using form = Ui.Open(fresh:=False)
            Assert.Equal("cheap" & vbLf & "free", Ui.Pane(form, "FilterList").Text)
        End Using
    End Sub

    <Fact>
    Sub OptionsAndWindowBoundsAreSavedAtExitAndLoadedAtStart()
        Using form = Ui.Open()
            ModuleMain.opt.afterTemplationSort = True
            form.Width = 900
            form.Menu_Project_Exit.PerformClick()
            Assert.False(form.Visible)
        End Using
        Using form = Ui.Open(fresh:=False)
            ' Open builds new default Options, so the sort flag and the width of 900 can only come
            ' from what Exit stored.
            Assert.True(ModuleMain.opt.afterTemplationSort)
            Assert.Equal(900, form.Width)
        End Using
    End Sub

    <Fact>
    Sub SaveThenOpenRoundTripsAListThroughAFile()
        Dim list_file As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() + ".keywords_s")
        Using form = Ui.Open()
            Ui.Pane(form, "SourceList").Text = "обувь" & vbLf & "boots"
            ' SaveList and OpenList take a pane index and a path: 0 saves the source pane, 1 loads
            ' into the template pane, and both status labels then show the path.
            Ui.CallPrivate(form, "SaveList", 0, list_file)
            Ui.CallPrivate(form, "OpenList", 1, list_file)
            Assert.Equal("обувь" & vbLf & "boots", Ui.Pane(form, "TemplateList").Text)
            Assert.Equal(list_file, form.TextStatus1_label.Text)
            Assert.Equal(list_file, form.TextStatus0_label.Text)
        End Using
        File.Delete(list_file)
    End Sub
End Class
