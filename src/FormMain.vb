' Runs the main window of a keyword combinator with four line-list panes. Parallel arrays filled
' in FormMain_Load hold each pane's panel, menu strip, text box, status strip, status label,
' resizer and file path, all indexed the same way. Templaterisation crosses every line of the
' source pane with every line of the template pane, using Templaterisation_comparison for the " -
' " blacklists, and writes the phrases into the result pane. Each pane's text is written to a
' per-user AppData file on every change and read back on the next start, while window placement
' goes through opt. One handler per menu action serves all panes and picks the pane from the
' sender's Tag, so every such item's Tag must be a pane index from 0 to 3.
Imports Newtonsoft.Json
Imports System.IO
Imports System.Web
Imports System.Text
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Slots are indexed 0 source, 1 template, 2 filter, 3 result, matching the controls assigned
    ''' in FormMain_Load. The elements are typed Object, so every member call on them is late-bound,
    ''' and a misspelt member fails only at run time.
    ''' </summary>
    Dim Panels(3) As Object
    Dim PanelsMenu(3) As Object
    Dim Texts(3) As Object
    Dim Status(3) As Object
    Dim Status_Label(3) As Object
    ''' <summary>
    ''' Resizer i sits to the left of panel i, so slot 0 stays Nothing and is never read.
    ''' </summary>
    Dim Resizers(3) As Object
    ''' <summary>
    ''' Each filter ends with "|" so that the Open and Save handlers can append the "all files"
    ''' entry and still form a valid dialog filter.
    ''' </summary>
    Dim FileExt() As String = {"Источники (*.keywords_s)|*.keywords_s|", "Шаблоны (*.keywords_t)|*.keywords_t|", "Фильтры (*.keywords_f)|*.keywords_f|", "Результаты (*.keywords_r)|*.keywords_r|"}
    ''' <summary>
    ''' Holds the last path opened or saved for each pane. An empty string means the pane has none,
    ''' and the Save dialog offers the held path as its file name.
    ''' </summary>
    Dim Texts_Path(3) As String
    ''' <summary>
    ''' Is set only for the length of one Templaterisation call, so that a nested click handled by
    ''' DoEvents returns at once.
    ''' </summary>
    Dim Templaterisation_running As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Tests one word against one pattern, case-insensitively, because both sides are lowercased. A
    ''' pattern starting with a quote must equal the word once quotes and "*" are removed from both.
    ''' Any other pattern is a Like match, with "*" added at both ends unless the pattern already
    ''' starts or ends with one.
    ''' </summary>
    Private Function Templaterisation_comparison(ByVal source_text As String, template_text As String)
        ' An empty pattern never matches, so the empty parts that Split makes from doubled spaces
        ' in a blacklist have no effect.
        If template_text = "" Then Return False
        If source_text = "" Then Return False
        Dim wildcard As String = "*"
        ' "car" becomes "*car*", which matches anywhere in the word, while "car*" keeps its own
        ' star and matches only words that start with "car".
        If Mid(template_text, 1, 1) = "*" Or Mid(template_text, Len(template_text), 1) = "*" Then wildcard = ""
        If Mid(template_text, 1, 1) = """" Then
            ' For example, "blue car" against the pattern "car" is False here, yet True through
            ' Like below.
            Return Replace(Replace(Trim(source_text.ToLower), """", ""), "*", "") = Replace(Replace(Trim(template_text.ToLower), """", ""), "*", "")
        Else
            ' Quotes are stripped from the pattern but its "*" stays, and Like also treats "?",
            ' "#" and "[ ]" in a template as pattern characters; a word with an unbalanced "[" is no
            ' valid pattern and matches nothing.
            Try
                ' For example, source "Blue Car" becomes "blue car", and Like "*car*" gives True.
                Return Replace(Replace(Trim(source_text.ToLower), """", ""), "*", "") Like (wildcard + Replace(Trim(template_text.ToLower), """", "") + wildcard)
            Catch ex As ArgumentException
                Return False
            End Try
        End If
    End Function

    ''' <summary>
    ''' SplitType chooses what is emitted for each non-empty source line. In mode 1 only
    ''' word-plus-template phrases are emitted. Mode 2 also keeps the bare word. Mode 3 adds each
    ''' phrase extended by every other template. Mode 4 does both. For example, source "buy phone -
    ''' cheap" with templates "cheap", "* online" and "price - buy" gives only "buy phone online" in
    ''' mode 1. The first template hits the source blacklist, and the third template's blacklist
    ''' word "buy" matches the source word.
    ''' </summary>
    Private Sub Templaterisation(SplitType As Integer)
        Dim source_sentence_word, template_sentence, template_full As String
        Dim source_blacklist_found As Boolean
        Dim templates, blacklist_parts As String()
        Dim blackliststring, template_part_word As String
        Dim source_sentence, source_blacklist_parts As String()
        Dim source_blackliststring As String
        Dim templates_done, sentences_done As Long
        Dim template_blacklist_found As Boolean
        Dim temp_result_string(-1) As String
        ' A Комбинатор click that DoEvents handles while a run goes on is ignored: this run would
        ' overwrite the nested run's result when it ends.
        If Templaterisation_running Then Return
        Templaterisation_running = True
        ' Lines returns arrays taken now, so text typed into the panes while DoEvents runs does
        ' not change this run.
        templates = TemplateList.Lines
        source_sentence = SourceList.Lines
        ToolStripProgressBar.Value = 0
        ToolStripStatusLabel.Text = "Шаблонизация..."
        ' The bar counts one step per source and template pair. When either list is empty the
        ' maximum is 0 and the loops do nothing.
        ToolStripProgressBar.Maximum = source_sentence.Count * templates.Count
        For sentence_loop = 0 To source_sentence.Count - 1
            source_sentence_word = Trim(source_sentence(sentence_loop))
            'заготовки слов
            If source_sentence_word <> "" Then
                ' Is reset for each source line because source_blacklist_parts keeps the previous
                ' line's array, and the guard in the template loop tests this string, not that
                ' array.
                source_blackliststring = ""

                'если в слове есть блеклист отделяем его
                If InStr(source_sentence_word, " - ") <> 0 Then
                    ' Only the first " - " splits. "phone - cheap used" gives the word "phone" and
                    ' the blacklist parts "cheap" and "used".
                    source_blackliststring = Mid(source_sentence_word, InStr(source_sentence_word, " - ") + 3)
                    source_blacklist_parts = Split(source_blackliststring, " ")
                    source_sentence_word = Mid(source_sentence_word, 1, InStr(source_sentence_word, " - ") - 1)
                End If

                ' Modes 2 and 4 emit the bare word before its phrases, even when every template is
                ' later blacklisted.
                If SplitType = 2 Or SplitType = 4 Then
                    ReDim Preserve temp_result_string(temp_result_string.Count)
                    temp_result_string(temp_result_string.Count - 1) = source_sentence_word
                End If

                For template_loop = 0 To templates.Count - 1
                    template_sentence = Trim(templates(template_loop))
                    ' Lines starting with "//" or "'" are comments in the template list and
                    ' produce nothing, and they are skipped again in the inner loop.
                    If template_sentence <> "" And Mid(template_sentence, 1, 2) <> "//" And Mid(template_sentence, 1, 1) <> "'" Then
                        blackliststring = ""
                        template_blacklist_found = False
                        'если в шаблоне есть блеклист отделяем его, основной массив шаблонов превращается в основную часть шаблона
                        If InStr(template_sentence, " - ") <> 0 Then
                            blackliststring = Mid(template_sentence, InStr(template_sentence, " - ") + 3)
                            blacklist_parts = Split(blackliststring, " ")
                            template_sentence = Mid(template_sentence, 1, InStr(template_sentence, " - ") - 1)
                            ' Template blacklist words are patterns tested against the source
                            ' word.
                            template_blacklist_found = Array.Exists(blacklist_parts, Function(x) Templaterisation_comparison(source_sentence_word, x))
                        End If
                        source_blacklist_found = False
                        ' Source blacklist words are patterns tested against the template text
                        ' before its own " - ".
                        If source_blackliststring <> "" Then source_blacklist_found = Array.Exists(source_blacklist_parts, Function(x) Templaterisation_comparison(template_sentence, x))
                        If template_blacklist_found = False And source_blacklist_found = False Then
                            ' Every "*" takes the word: "* online" gives "phone online", while a
                            ' template without a star is appended after a space, so "price" gives
                            ' "phone price".
                            If InStr(template_sentence, "*") <> 0 Then
                                template_full = Replace(template_sentence, "*", source_sentence_word)
                            Else
                                template_full = source_sentence_word + " " + template_sentence
                            End If
                            'заготовки составных фраз
                            ReDim Preserve temp_result_string(temp_result_string.Count)
                            temp_result_string(temp_result_string.Count - 1) = template_full
                            ' For each other template, modes 3 and 4 build a second phrase around
                            ' template_full. The same rules apply: the "*" is replaced by
                            ' template_full, or else the template is appended after a space.
                            If SplitType > 2 Then
                                For template_part_loop = 0 To templates.Count - 1
                                    ' Only the same index is skipped, so a template line repeated
                                    ' elsewhere in the list still combines with itself.
                                    If template_part_loop <> template_loop Then
                                        template_part_word = Trim(templates(template_part_loop))
                                        If template_part_word <> "" And Mid(template_part_word, 1, 2) <> "//" And Mid(template_part_word, 1, 1) <> "'" Then
                                            blackliststring = ""
                                            template_blacklist_found = False
                                            'если в части шаблона есть блеклист отделяем его, основной массив шаблонов превращается в основную часть шаблона
                                            If InStr(template_part_word, " - ") <> 0 Then
                                                blackliststring = Mid(template_part_word, InStr(template_part_word, " - ") + 3)
                                                blacklist_parts = Split(blackliststring, " ")
                                                template_part_word = Mid(template_part_word, 1, InStr(template_part_word, " - ") - 1)
                                                ' The part's blacklist is tested against the whole
                                                ' phrase built so far, not against the source word
                                                ' alone.
                                                template_blacklist_found = Array.Exists(blacklist_parts, Function(x) Templaterisation_comparison(template_full, x))
                                            End If

                                            ' source_blacklist_found is always False here, because
                                            ' the outer branch requires it, so only the part's own
                                            ' blacklist can drop the pair.
                                            If template_blacklist_found = False And source_blacklist_found = False Then
                                                ReDim Preserve temp_result_string(temp_result_string.Count)
                                                If InStr(template_part_word, "*") <> 0 Then
                                                    temp_result_string(temp_result_string.Count - 1) = Replace(template_part_word, "*", template_full)
                                                Else
                                                    temp_result_string(temp_result_string.Count - 1) = template_full + " " + template_part_word
                                                End If
                                            End If
                                        End If
                                    End If
                                Next
                            End If
                        End If
                    End If
                    templates_done = templates_done + 1
                    ' Value equals pairs processed, reaching sentences_done times the template
                    ' count plus templates_done, and it ends at Maximum after the last line.
                    ToolStripProgressBar.Value = sentences_done * templates.Count + templates_done
                    ' DoEvents keeps the window painting and responsive, and it is also why the
                    ' re-entry guard above is needed.
                    Application.DoEvents()
                Next
            End If
            sentences_done = sentences_done + 1
            templates_done = 0
            ToolStripProgressBar.Value = sentences_done * templates.Count + templates_done
            Application.DoEvents()
        Next
        ' The result pane is written once at the end, which also saves it through the TextChanged
        ' handler.
        ResultList.Text = Join(temp_result_string, vbCrLf)
        ToolStripProgressBar.Value = 0
        ToolStripStatusLabel.Text = ""

        ' The post-processing steps run in this fixed order on the result pane. Each step rewrites
        ' the pane's text and so saves it again.
        If opt.afterTemplationDeleteDouble = True Then ClearDouble(Texts(3))
        If opt.afterTemplationDeleteEmpty = True Then ClearEmpty(Texts(3))
        If opt.afterTemplationSort = True Then SortList(Texts(3))
        If opt.afterTemplationLowercase = True Then Texts(3).Text = Texts(3).Text.ToLower
        Templaterisation_running = False

    End Sub

    ''' <summary>
    ''' The arrays must be filled before Panels_Resize and before the files are read, since both go
    ''' through them.
    ''' </summary>
    Private Sub FormMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ToolStripStatusLabel.Text = ""

        Panels(0) = PanelSource
        Panels(1) = PanelTemplate
        Panels(2) = PanelFilter
        Panels(3) = PanelResult

        Texts(0) = SourceList
        Texts(1) = TemplateList
        Texts(2) = FilterList
        Texts(3) = ResultList

        PanelsMenu(0) = PanelMenu_Source
        PanelsMenu(1) = PanelMenu_Template
        PanelsMenu(2) = PanelMenu_Filter
        PanelsMenu(3) = PanelMenu_Result

        Status(0) = TextStatus0
        Status(1) = TextStatus1
        Status(2) = TextStatus2
        Status(3) = TextStatus3

        Status_Label(0) = TextStatus0_label
        Status_Label(1) = TextStatus1_label
        Status_Label(2) = TextStatus2_Label
        Status_Label(3) = TextStatus3_Label

        Resizers(1) = Resizer1
        Resizers(2) = Resizer2
        Resizers(3) = Resizer3

        ' Panels.Length is 4, so this covers every pane.
        For index = 0 To Panels.Length - 1
            Status_Label(index).text = ""
            Texts_Path(index) = ""
        Next


        'Setup Options
        opt.Options_load()

        ' The size saved by FormMain_FormClosing is the normal one, so the restored state and the
        ' bounds together rebuild the last window.
        Me.WindowState = opt.form_WindowState
        Me.Left = opt.form_Left
        Me.Top = opt.form_Top
        Me.Width = opt.form_Width
        Me.Height = opt.form_Height

        Panels_Resize()


        'загружаем продолжение в случае сбоя
        Try

            ' Restored lists live in the per-user application data folder, under the company and
            ' then the product name.
            If Not Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\" + Application.CompanyName) Then Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\" + Application.CompanyName)
            If Not Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\" + Application.CompanyName + "\" + Application.ProductName) Then Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\" + Application.CompanyName + "\" + Application.ProductName)

            For Each text_box In Texts
                ' The file is named after the control's Name, the same name SourceList_TextChanged
                ' writes to. Reading a file sets Text, which writes the same content straight
                ' back.
                If File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\" + Application.CompanyName + "\" + Application.ProductName + "\" + text_box.name + ".txt") Then
                    text_box.Text = File.ReadAllText(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\" + Application.CompanyName + "\" + Application.ProductName + "\" + text_box.name + ".txt", System.Text.Encoding.UTF8)
                End If

            Next

        Catch ex As Exception
            ' Any failure to make the folder or read a file shows the message, and End then stops
            ' the whole application.
            MsgBox(ex.Message)
            End
        End Try

    End Sub


    Private Sub FormMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The next start opens where this one ends; a window closed while minimized opens normal.
        opt.form_WindowState = If(WindowState = FormWindowState.Minimized, FormWindowState.Normal, WindowState)
        ' When the window is maximized, RestoreBounds gives the size it would return to, so that
        ' size is saved rather than the screen-filling one.
        Dim normal_bounds As Rectangle = If(WindowState = FormWindowState.Normal, Bounds, RestoreBounds)
        opt.form_Left = normal_bounds.Left
        opt.form_Top = normal_bounds.Top
        opt.form_Width = normal_bounds.Width
        opt.form_Height = normal_bounds.Height
        opt.Options_save()
    End Sub

    ' Every change of a list is written to the file that FormMain_Load restores it from.
    Private Sub SourceList_TextChanged(sender As Object, e As EventArgs) Handles SourceList.TextChanged, TemplateList.TextChanged, FilterList.TextChanged, ResultList.TextChanged
        ' The whole pane is written on each change. That includes every keystroke and each rewrite
        ' made by the list helpers, the menus and templating.
        File.WriteAllText(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\" + Application.CompanyName + "\" + Application.ProductName + "\" + sender.name + ".txt", sender.Text, System.Text.Encoding.UTF8)
    End Sub


    'контекстные меню
    Private Sub Menu_Combinator_Run1_Click(sender As Object, e As EventArgs) Handles ImgMenu_Combinator_Run1.Click, Menu_Combinator_Run1.Click
        ' Mode 1 emits only word-plus-template phrases. Modes 2 to 4 are described at
        ' Templaterisation.
        Templaterisation(1)
    End Sub

    Private Sub Menu_Combinator_Run2_Click(sender As Object, e As EventArgs) Handles ImgMenu_Combinator_Run2.Click, Menu_Combinator_Run2.Click
        Templaterisation(2)
    End Sub

    Private Sub Menu_Combinator_Run3_Click(sender As Object, e As EventArgs) Handles ImgMenu_Combinator_Run3.Click, Menu_Combinator_Run3.Click
        Templaterisation(3)
    End Sub

    Private Sub Menu_Combinator_Run4_Click(sender As Object, e As EventArgs) Handles Menu_Combinator_Run4.Click, ImgMenu_Combinator_Run4.Click
        Templaterisation(4)
    End Sub

    Private Sub Menu_Help_About_Click(sender As Object, e As EventArgs) Handles Menu_Help_About.Click
        FormAbout.Show()
    End Sub


    Private Sub Menu_Help_Index_Click(sender As Object, e As EventArgs) Handles ImgMenu_Help.Click, Menu_Help_Index.Click
        ' Process.Start with an address opens it through the shell, in the default browser.
        Process.Start("https://manual.example")
    End Sub


    ''' <summary>
    ''' Lays the panes out side by side between the toolbar and the status bar. Hidden panels take
    ''' no room, and a resizer shows only after a visible panel.
    ''' </summary>
    Private Sub Panels_Resize()
        ' A minimized window has no usable client size, so layout waits until it is restored.
        If WindowState = FormWindowState.Minimized Then Return
        Dim OpenedPanel As Integer = 0
        For index = 0 To Panels.Length - 1
            ' In Visual Basic True converts to -1, so Math.Abs(1 * Visible) is 1 or 0, and this
            ' sums the visible panels. The same trick below adds the toolbar height only when the
            ' toolbar is shown.
            OpenedPanel += Math.Abs(1 * Panels(index).Visible)
        Next
        For index = 0 To Panels.Length - 1
            Panels(index).Top = Math.Abs(1 * ImgMenu.Visible) * ImgMenu.Height + ImgMenu.Top
            Panels(index).height = StatusBar.Top - Math.Abs(1 * ImgMenu.Visible) * ImgMenu.Height - ImgMenu.Top
            If OpenedPanel <> 0 Then
                ' For example, a form 1000 wide with 3 panels visible and resizers 4 wide gives
                ' 1000 / 3 - 8, about 325, for each panel. When every panel is hidden the widths
                ' are left as they were.
                Panels(index).Width = Me.Width / OpenedPanel - (OpenedPanel - 1) * Resizers(1).Width
            End If
            ' Each text box starts under its panel's menu strip and fills down to the pane's
            ' status strip.
            Texts(index).top = PanelsMenu(index).top + PanelsMenu(index).height
            Texts(index).height = Panels(index).height - Texts(index).top - Status(index).height
            Texts(index).left = 0
            Texts(index).Width = Panels(index).Width
        Next
        Panels(0).Left = 0
        For index = 1 To Panels.Length - 1
            ' Each resizer starts at the right edge of the previous panel, or at its left edge
            ' when that panel is hidden. With panel 1 hidden, resizer 2 is hidden too, and panel 2
            ' starts where panel 1 does, just after resizer 1.
            Resizers(index).Left = Panels(index - 1).Left + (Panels(index - 1).Width) * Math.Abs(1 * Panels(index - 1).Visible)
            Resizers(index).Visible = Panels(index - 1).Visible
            Resizers(index).top = Panels(index).Top
            Resizers(index).height = Panels(index).height
            Panels(index).Left = Resizers(index).Left + Resizers(index).Width * Math.Abs(1 * Resizers(index).Visible)
        Next
    End Sub

    Private Sub FormMain_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Layout runs only while the form is visible, and FormMain_Load calls Panels_Resize itself
        ' once the bounds are restored.
        If sender.visible Then Panels_Resize()
    End Sub


    '======================================================
    '     К О Н Т Е К С Т Н Ы Е   М Е Н Ю
    '======================================================
    Private Sub Menu_Source_Clear_Click(sender As Object, e As EventArgs) Handles Menu_Source_Clear.Click, ImgMenu_Source_Clear.Click, Menu_Template_Clear.Click, Menu_Filter_Clear.Click, Menu_Result_Clear.Click, ImgMenu_Template_Clear.Click, ImgMenu_Filter_Clear.Click, ImgMenu_Result_Clear.Click
        ' Tag picks the pane, so every item listed in Handles must carry a Tag from 0 to 3.
        Texts(sender.tag).Text = ""
    End Sub

    Private Sub Menu_Source_Copy_Click(sender As Object, e As EventArgs) Handles Menu_Source_Copy.Click, ImgMenu_Source_Copy.Click, ImgMenu_Template_Copy.Click, ImgMenu_Result_Copy.Click, ImgMenu_Filter_Copy.Click, Menu_Template_Copy.Click, Menu_Filter_Copy.Click, Menu_Result_Copy.Click
        ' Clipboard.SetText refuses an empty string, so copying an empty list empties the clipboard.
        If Texts(sender.tag).Text = "" Then
            Clipboard.Clear()
        Else
            Clipboard.SetText(Texts(sender.tag).Text)
        End If
    End Sub

    Private Sub Menu_Source_Paste_Click(sender As Object, e As EventArgs) Handles Menu_Source_Paste.Click, Menu_Template_Paste.Click, Menu_Filter_Paste.Click, Menu_Result_Paste.Click, ImgMenu_Source_Paste.Click, ImgMenu_Template_Paste.Click, ImgMenu_Result_Paste.Click, ImgMenu_Filter_Paste.Click
        ' Clipboard.GetText returns an empty string when the clipboard holds no text, so such a
        ' paste empties the pane.
        Texts(sender.tag).Text = Clipboard.GetText()
    End Sub


    Private Sub Menu_Source_Undo_Click(sender As Object, e As EventArgs) Handles Menu_Source_Undo.Click, ImgMenu_Result_Undo.Click, ImgMenu_Source_Undo.Click, ImgMenu_Template_Undo.Click, ImgMenu_Filter_Undo.Click, Menu_Template_Undo.Click, Menu_Filter_Undo.Click, Menu_Result_Undo.Click
        Texts(sender.tag).Undo()
    End Sub


    Private Sub Menu_Source_ClearEmpty_Click(sender As Object, e As EventArgs) Handles Menu_Source_ClearEmpty.Click, ImgMenu_Source_ClearEmpty.Click, ImgMenu_Template_ClearEmpty.Click, ImgMenu_Result_ClearEmpty.Click, ImgMenu_Filter_ClearEmpty.Click, Menu_Template_ClearEmpty.Click, Menu_Filter_ClearEmpty.Click, Menu_Result_ClearEmpty.Click
        ClearEmpty(Texts(sender.tag))
    End Sub

    Private Sub Menu_Source_ClearDouble_Click(sender As Object, e As EventArgs) Handles Menu_Source_ClearDouble.Click, ImgMenu_Result_ClearDouble.Click, ImgMenu_Template_ClearDouble.Click, ImgMenu_Filter_ClearDouble.Click, Menu_Template_ClearDouble.Click, ImgMenu_Source_ClearDouble.Click, Menu_Filter_ClearDouble.Click, Menu_Result_ClearDouble.Click
        ClearDouble(Texts(sender.tag))
    End Sub

    Private Sub Menu_Source_ClearTags_Click(sender As Object, e As EventArgs) Handles ImgMenu_Source_ClearTags.Click, Menu_Source_ClearTags.Click, Menu_Template_ClearTags.Click, Menu_Filter_ClearTags.Click, Menu_Result_ClearTags.Click, ImgMenu_Template_ClearTags.Click, ImgMenu_Result_ClearTags.Click, ImgMenu_Filter_ClearTags.Click
        ClearTags(Texts(sender.tag))
    End Sub

    Private Sub Menu_Source_Lowercase_Click(sender As Object, e As EventArgs) Handles Menu_Source_Lowercase.Click, Menu_Template_Lowercase.Click, Menu_Filter_Lowercase.Click, Menu_Result_Lowercase.Click, ImgMenu_Source_Lowercase.Click, ImgMenu_Template_Lowercase.Click, ImgMenu_Filter_Lowercase.Click, ImgMenu_Result_Lowercase.Click
        Texts(sender.tag).Text = Texts(sender.tag).Text.ToLower
    End Sub

    Private Sub Menu_Source_Sort_Click(sender As Object, e As EventArgs) Handles Menu_Source_Sort.Click, Menu_Template_Sort.Click, Menu_Filter_Sort.Click, Menu_Result_Sort.Click, ImgMenu_Source_Sort.Click, ImgMenu_Template_Sort.Click, ImgMenu_Filter_Sort.Click, ImgMenu_Result_Sort.Click
        SortList(Texts(sender.tag))
    End Sub

    ''' <summary>
    ''' The template and result panes can add to the source pane. The handlers below let the source
    ''' and result panes add to the template pane, and the source and template panes add to the
    ''' filter pane.
    ''' </summary>
    Private Sub Menu_Template_AddToSource_Click(sender As Object, e As EventArgs) Handles Menu_Template_AddToSource.Click, ImgMenu_Template_AddToSource.Click, Menu_Result_AddToSource.Click, ImgMenu_Result_AddToSource.Click
        AddToList(Texts(sender.tag), SourceList)
    End Sub

    Private Sub Menu_Source_AddToTemplate_Click(sender As Object, e As EventArgs) Handles Menu_Source_AddToTemplate.Click, ImgMenu_Source_AddToTemplate.Click, Menu_Result_AddToTemplate.Click, ImgMenu_Result_AddToTemplate.Click
        AddToList(Texts(sender.tag), TemplateList)
    End Sub

    Private Sub Menu_Source_AddToFilter_Click(sender As Object, e As EventArgs) Handles Menu_Source_AddToFilter.Click, ImgMenu_Source_AddToFilter.Click, Menu_Template_AddToFilter.Click, ImgMenu_Template_AddToFilter.Click
        AddToList(Texts(sender.tag), FilterList)
    End Sub

    Private Sub Menu_Source_Open_Click(sender As Object, e As EventArgs) Handles Menu_Source_Open.Click, ImgMenu_Source_Open.Click, Menu_Template_Open.Click, ImgMenu_Template_Open.Click, Menu_Filter_Open.Click, ImgMenu_Filter_Open.Click, Menu_Result_Open.Click, ImgMenu_Result_Open.Click
        ' The pane's own file type comes first in the list, so it is the dialog's default filter.
        Using dialog As New OpenFileDialog With {.Filter = FileExt(sender.tag) + "Все файлы (*.*)|*.*"}
            If dialog.ShowDialog(Me) = DialogResult.OK Then OpenList(sender.tag, dialog.FileName)
        End Using
    End Sub

    Private Sub Menu_Source_Save_Click(sender As Object, e As EventArgs) Handles Menu_Source_Save.Click, ImgMenu_Source_Save.Click, Menu_Template_Save.Click, ImgMenu_Template_Save.Click, Menu_Filter_Save.Click, ImgMenu_Filter_Save.Click, Menu_Result_Save.Click, ImgMenu_Result_Save.Click
        ' The dialog opens on the path last opened or saved for this pane, if there is one.
        Using dialog As New SaveFileDialog With {.Filter = FileExt(sender.tag) + "Все файлы (*.*)|*.*", .FileName = Texts_Path(sender.tag)}
            If dialog.ShowDialog(Me) = DialogResult.OK Then SaveList(sender.tag, dialog.FileName)
        End Using
    End Sub

    Private Sub Menu_Source_DecodeHTML_Click(sender As Object, e As EventArgs) Handles Menu_Source_DecodeHTML.Click
        ' Decoding and encoding are offered only for the source pane.
        SourceList.Text = HttpUtility.HtmlDecode(SourceList.Text)
    End Sub

    Private Sub Menu_Source_CodeHTML_Click(sender As Object, e As EventArgs) Handles Menu_Source_CodeHTML.Click
        SourceList.Text = HttpUtility.HtmlEncode(SourceList.Text)
    End Sub


    '======================================================
    '     Г Л А В Н О Е   М Е Н Ю
    '======================================================
    Private Sub Menu_Project_New_Click(sender As Object, e As EventArgs) Handles Menu_Project_New.Click
        ' A new project also forgets the file of each list.
        For index = 0 To Texts.Length - 1
            Texts(index).Text = ""
            Texts_Path(index) = ""
            Status_Label(index).text = ""
        Next
    End Sub

    ''' <summary>
    ''' Unlike Menu_Project_New_Click, this keeps each pane's path and status label, so Save still
    ''' suggests the earlier file.
    ''' </summary>
    Private Sub Menu_Project_Clear_Click(sender As Object, e As EventArgs) Handles Menu_Project_Clear.Click, ImgMenu_Project_Clear.Click
        For Each text_box In Texts
            text_box.Text = ""
        Next
    End Sub

    Private Sub Menu_Project_Exit_Click(sender As Object, e As EventArgs) Handles Menu_Project_Exit.Click
        Me.Close()
    End Sub

    Private Sub Menu_Options_Options_Click(sender As Object, e As EventArgs) Handles Menu_Options_Options.Click, ImgMenu_Options.Click
        Using dialog As New FormOptions
            dialog.ShowDialog(Me)
        End Using
    End Sub

    Private Sub Menu_Views_Source_Click(sender As Object, e As EventArgs) Handles Menu_Views_Source.Click, Menu_Views_Template.Click, Menu_Views_Filter.Click, Menu_Views_Result.Click
        ' Each item's Tag holds the index of its panel.
        sender.Checked = Not sender.Checked
        ' The Tag is used as an index into Panels, so it has to be a pane index.
        Panels(sender.tag).Visible = sender.Checked
        Panels_Resize()
    End Sub

    Private Sub Menu_Views_ImgMenu_Click(sender As Object, e As EventArgs) Handles Menu_Views_ImgMenu.Click
        Menu_Views_ImgMenu.Checked = Not Menu_Views_ImgMenu.Checked
        ' Hiding the toolbar moves every pane up to the toolbar's top, because Panels_Resize adds
        ' its height only while it is visible.
        ImgMenu.Visible = Menu_Views_ImgMenu.Checked
        Panels_Resize()
    End Sub


    '======================================================
    '     С П И С К И
    '======================================================
    ' The helpers read a pane through Lines, so that lines typed with LF split as well as CR LF
    ' ones, and join what they keep with vbCrLf.
    Private Sub ClearEmpty(text_box As TextBox)
        ' Lines that hold only spaces count as empty and are dropped, while kept lines are not
        ' trimmed.
        text_box.Text = Join(text_box.Lines.Where(Function(x) Trim(x) <> "").ToArray(), vbCrLf)
    End Sub

    ' The first of each repeated line keeps its place.
    Private Sub ClearDouble(text_box As TextBox)
        ' Distinct compares whole lines exactly, so "Phone", "phone" and "phone " all stay.
        text_box.Text = Join(text_box.Lines.Distinct().ToArray(), vbCrLf)
    End Sub

    Private Sub SortList(text_box As TextBox)
        Dim lines As String() = text_box.Lines
        ' Array.Sort on strings uses the current culture's ordering, so the order can differ
        ' between systems.
        Array.Sort(lines)
        text_box.Text = Join(lines, vbCrLf)
    End Sub

    Private Sub ClearTags(text_box As TextBox)
        ' Each line loses everything from "<" to the next ">": "<b>word</b>" gives "word". A "<"
        ' with no ">" after it on the same line stays.
        text_box.Text = Join(text_box.Lines.Select(Function(x) RegularExpressions.Regex.Replace(x, "<[^>]*>", "")).ToArray(), vbCrLf)
    End Sub

    ' The lines go after what the target pane holds, starting on a line of their own.
    Private Sub AddToList(from_box As TextBox, to_box As TextBox)
        ' For example, a target holding "a" and "b" on two lines, given "c", becomes those lines
        ' followed by "c" on a new line. A target that is empty or already ends with a line break
        ' gets no extra separator.
        Dim separator As String = If(to_box.Text = "" Or to_box.Text.EndsWith(vbLf), "", vbCrLf)
        to_box.Text = to_box.Text + separator + Join(from_box.Lines, vbCrLf)
    End Sub

    ' Opening and saving keep the file's path for the pane and show it in the pane's status label.
    Private Sub OpenList(index As Integer, path As String)
        ' ReadAllText honours a byte-order mark if the file has one, and otherwise reads the file
        ' as UTF-8.
        Texts(index).Text = File.ReadAllText(path, Encoding.UTF8)
        Texts_Path(index) = path
        Status_Label(index).Text = path
    End Sub

    Private Sub SaveList(index As Integer, path As String)
        ' Encoding.UTF8 writes a byte-order mark at the start of the file.
        File.WriteAllText(path, Texts(index).Text, Encoding.UTF8)
        Texts_Path(index) = path
        Status_Label(index).Text = path
    End Sub

End Class
