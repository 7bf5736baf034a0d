''' <summary>
''' Checks FormMain's list commands end to end: each test opens a fresh form, types into panes found
''' by name, clicks a menu or toolbar item and reads the pane text back. Besides the line tools, it
''' covers moving lines between panes, panel visibility, the options and About dialogs, clearing the
''' project, HTML entity conversion, the filter pane's own buttons and copying an empty list.
''' </summary>
Public Class CommandTests

    ''' <summary>
    ''' Each row names an item, its LF-typed input and the expected lines; these tools write the
    ''' lines back joined by CRLF, and the empty-line cleanup also drops a line holding only a
    ''' space.
    ''' </summary>
    <Theory>
    <InlineData("Menu_Source_ClearEmpty", "b<i>x</i>|| |a|", "b<i>x</i>|a")>
    <InlineData("Menu_Source_ClearDouble", "b|a|b|c|a", "b|a|c")>
    <InlineData("ImgMenu_Source_Sort", "b|c|a", "a|b|c")>
    <InlineData("Menu_Source_ClearTags", "<b>shoes</b>|<a href=""x"">boots</a> 1", "shoes|boots 1")>
    Sub ListToolsRewriteLinesTypedWithLF(item As String, lines As String, expected As String)
        Using form = Ui.Open()
            Ui.Pane(form, "SourceList").Text = lines.Replace("|", vbLf)
            Ui.Click(form, item)
            Assert.Equal(expected.Replace("|", vbCrLf), Ui.Pane(form, "SourceList").Text)
        End Using
    End Sub

    <Fact>
    Sub LowercaseFromAPaneButton()
        Using form = Ui.Open()
            Ui.Pane(form, "ResultList").Text = "Buy Shoes" & vbLf & "КУПИТЬ"
            ' Unlike the line tools above, lowercasing keeps the LF endings and also handles
            ' Cyrillic letters.
            form.ImgMenu_Result_Lowercase.PerformClick()
            Assert.Equal("buy shoes" & vbLf & "купить", Ui.Pane(form, "ResultList").Text)
        End Using
    End Sub

    <Theory>
    <InlineData("Menu_Template_AddToSource", "TemplateList", "SourceList")>
    <InlineData("ImgMenu_Result_AddToTemplate", "ResultList", "TemplateList")>
    <InlineData("Menu_Source_AddToFilter", "SourceList", "FilterList")>
    Sub AddToAppendsTheLinesToTheNamedPane(item As String, from_pane As String, to_pane As String)
        Using form = Ui.Open()
            Ui.Pane(form, to_pane).Text = "kept" & vbLf & "list"
            Ui.Pane(form, from_pane).Text = "added" & vbLf & "lines"
            Ui.Click(form, item)
            ' The moved lines are joined to the target with CRLF while the target's own LF text
            ' stays as typed, and the pane they came from is left unchanged.
            Assert.Equal("kept" & vbLf & "list" & vbCrLf & "added" & vbCrLf & "lines", Ui.Pane(form, to_pane).Text)
            Assert.Equal("added" & vbLf & "lines", Ui.Pane(form, from_pane).Text)
        End Using
    End Sub

    <Fact>
    Sub ViewItemsShowAndHidePanelsAndTheToolbar()
        Using form = Ui.Open()
            Assert.False(form.PanelFilter.Visible Or form.Menu_Views_Filter.Checked)
            Dim three_panels_width As Integer = form.PanelSource.Width
            form.Menu_Views_Filter.PerformClick()
            Assert.True(form.PanelFilter.Visible And form.Menu_Views_Filter.Checked)
            ' Showing the filter as a fourth panel takes width from the source panel.
            Assert.True(form.PanelSource.Width < three_panels_width)
            form.Menu_Views_Source.PerformClick()
            Assert.False(form.PanelSource.Visible Or form.Menu_Views_Source.Checked)
            form.Menu_Views_ImgMenu.PerformClick()
            Assert.False(form.ImgMenu.Visible Or form.Menu_Views_ImgMenu.Checked)
            ' With the toolbar hidden, the template panel starts where the toolbar did.
            Assert.Equal(form.ImgMenu.Top, form.PanelTemplate.Top)
        End Using
    End Sub

    <Fact>
    Sub OptionsDialogStoresWhatIsSaved()
        ' The timer ticks on the UI message loop, so it can reach the options dialog before the
        ' click that opened it returns; it stops once it finds the dialog, so the dialog is
        ' handled only once.
        Using form = Ui.Open(), timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each dialog In Application.OpenForms.OfType(Of FormOptions)().ToList()
                                           timer.Stop()
                                           dialog.afterTemplationLowercase.Checked = True
                                           dialog.ButtonSave.PerformClick()
                                       Next
                                   End Sub
            timer.Start()
            form.ImgMenu_Options.PerformClick()
            ' The saved checkbox shows up in the shared ModuleMain.opt.
            Assert.True(ModuleMain.opt.afterTemplationLowercase)
        End Using
    End Sub

    <Fact>
    Sub AboutOpensFromTheHelpMenuAndCloses()
        Using form = Ui.Open()
            form.Menu_Help_About.PerformClick()
            Dim about As FormAbout = Application.OpenForms.OfType(Of FormAbout)().Single()
            Assert.True(about.Visible)
            about.ButtonClose.PerformClick()
            Assert.False(about.Visible)
        End Using
    End Sub

    <Fact>
    Sub ClearEmptiesAllListsAndNewAlsoForgetsTheirFiles()
        Dim panes As String() = {"SourceList", "TemplateList", "FilterList", "ResultList"}
        Using form = Ui.Open()
            For Each pane_name In panes
                Ui.Pane(form, pane_name).Text = "a" & vbLf & "b"
            Next
            ' The file label is set by hand: Clear empties every pane but keeps the label, while
            ' New also blanks it.
            form.TextStatus2_Label.Text = "list.keywords_f"
            form.ImgMenu_Project_Clear.PerformClick()
            Assert.All(panes, Sub(pane_name) Assert.Equal("", Ui.Pane(form, pane_name).Text))
            Assert.Equal("list.keywords_f", form.TextStatus2_Label.Text)
            form.Menu_Project_New.PerformClick()
            Assert.Equal("", form.TextStatus2_Label.Text)
        End Using
    End Sub

    <Fact>
    Sub SourceHtmlDecodeAndEncode()
        Using form = Ui.Open()
            Ui.Pane(form, "SourceList").Text = "a &amp; b" & vbLf & "&lt;i&gt;"
            form.Menu_Source_DecodeHTML.PerformClick()
            Assert.Equal("a & b" & vbLf & "<i>", Ui.Pane(form, "SourceList").Text)
            form.Menu_Source_CodeHTML.PerformClick()
            ' Decoding and then encoding restores the entities, and both steps keep the LF
            ' endings.
            Assert.Equal("a &amp; b" & vbLf & "&lt;i&gt;", Ui.Pane(form, "SourceList").Text)
        End Using
    End Sub

    <Fact>
    Sub FilterPaneButtonsWorkOnTheFilterList()
        Using form = Ui.Open()
            Ui.Pane(form, "SourceList").Text = "a" & vbLf & vbLf & "a"
            ' Inserting at the caret makes an undoable edit in the source pane; the check after
            ' the filter Undo shows that this edit survives, so that button does not undo the
            ' source pane.
            Ui.Pane(form, "SourceList").SelectedText = "typed "
            Ui.Pane(form, "FilterList").Text = "b" & vbLf & vbLf & "b"
            form.ImgMenu_Filter_ClearEmpty.PerformClick()
            form.ImgMenu_Filter_ClearDouble.PerformClick()
            Assert.Equal("b", Ui.Pane(form, "FilterList").Text)
            form.ImgMenu_Filter_Undo.PerformClick()
            Assert.Equal("typed a" & vbLf & vbLf & "a", Ui.Pane(form, "SourceList").Text)
        End Using
    End Sub

    <Fact>
    Sub CopyOfAnEmptyListDoesNotThrow()
        Using form = Ui.Open()
            ' Passes as long as copying the empty, freshly opened template list raises no
            ' exception.
            form.Menu_Template_Copy.PerformClick()
        End Using
    End Sub
End Class
