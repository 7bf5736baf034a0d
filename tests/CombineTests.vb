''' <summary>
''' Drives FormMain's Комбинатор menu items through the Combine helper: each case types source and
''' template lines with LF endings, clicks a numbered Run item and compares the result pane, whose
''' lines come back joined by CRLF. The cases pin down the four combining modes, the exclusion rules
''' written after " - ", and the cleanup options applied after combining.
''' </summary>
Public Class CombineTests

    ''' <summary>
    ''' Types the lists with LF endings, as Enter gives under Mono, runs a Комбинатор item and returns
    ''' the result list.
    ''' </summary>
    Private Function Combine(mode As Integer, sources As String, templates As String) As String
        ' Ui.Open starts from a fresh data folder and new default Options, so no cleanup option
        ' changes the result here.
        Using form = Ui.Open()
            Ui.Pane(form, "SourceList").Text = sources
            Ui.Pane(form, "TemplateList").Text = templates
            Ui.Click(form, "Menu_Combinator_Run" & mode)
            Return Ui.Pane(form, "ResultList").Text
        End Using
    End Function

    <Theory>
    <InlineData(1, "buy shoes|shoes online|buy boots|boots online")>
    <InlineData(2, "shoes|buy shoes|shoes online|boots|buy boots|boots online")>
    <InlineData(3, "buy shoes|buy shoes online|shoes online|buy shoes online|buy boots|buy boots online|boots online|buy boots online")>
    <InlineData(4, "shoes|buy shoes|buy shoes online|shoes online|buy shoes online|boots|buy boots|buy boots online|boots online|buy boots online")>
    Sub EachModeCombinesTypedLines(mode As Integer, expected As String)
        ' With sources shoes and boots, mode 1 puts each source into "buy *" and appends it before
        ' "online", giving four lines; mode 2 also keeps each bare source first.
        Assert.Equal(expected.Replace("|", vbCrLf), Combine(mode, "shoes" & vbLf & "boots", "buy *" & vbLf & "online"))
    End Sub

    ''' <summary>
    ''' The rows expect a source's " - word" to drop templates containing that word, a template's "
    ''' - word" to drop sources containing it, quotes to match only the whole source, "*car" to
    ''' match endings, and lines starting with // or ' to be skipped.
    ''' </summary>
    <Theory>
    <InlineData("shoes - online|boots", "buy *|online", "buy shoes|buy boots|boots online")>
    <InlineData("shoes|cheap shoes", "buy * - cheap", "buy shoes")>
    <InlineData("shoes|red shoes", "buy * - ""Shoes""", "buy red shoes")>
    <InlineData("car|carpet|sidecar", "buy * - *car", "buy carpet")>
    <InlineData("shoes", "// buy *|' sale *|* sale", "shoes sale")>
    <InlineData("shoes -  boots", "buy *|boots *", "buy shoes")>
    Sub TemplateRulesAndBlacklists(sources As String, templates As String, expected As String)
        Assert.Equal(expected.Replace("|", vbCrLf), Combine(1, sources.Replace("|", vbLf), templates.Replace("|", vbLf)))
    End Sub

    <Fact>
    Sub OptionsCleanTheResultAfterCombining()
        Using form = Ui.Open()
            ' The options are set after Ui.Open because Open replaces ModuleMain.opt with fresh
            ' defaults.
            ModuleMain.opt.afterTemplationDeleteDouble = True
            ModuleMain.opt.afterTemplationDeleteEmpty = True
            ModuleMain.opt.afterTemplationSort = True
            ModuleMain.opt.afterTemplationLowercase = True
            Ui.Pane(form, "SourceList").Text = "Shoes" & vbLf & "Boots"
            Ui.Pane(form, "TemplateList").Text = "Buy *" & vbLf & "Online"
            form.Menu_Combinator_Run3.PerformClick()
            ' Mode 3 yields eight lines with "Buy Shoes Online" twice; removing the double leaves
            ' six, which are lowercased and sorted.
            Assert.Equal(Join({"boots online", "buy boots", "buy boots online", "buy shoes", "buy shoes online", "shoes online"}, vbCrLf), Ui.Pane(form, "ResultList").Text)
        End Using
    End Sub
End Class
