Imports Newtonsoft.Json
Imports System.IO

''' <summary>
''' Program options, kept as JSON in Options.json beside the lists that FormMain_Load restores.
''' </summary>
Public Class Options
    Public afterTemplationDeleteDouble As Boolean = False
    Public afterTemplationDeleteEmpty As Boolean = False
    Public afterTemplationSort As Boolean = False
    Public afterTemplationLowercase As Boolean = False

    ' The main window's state and normal bounds, stored when it closes.
    Public form_WindowState As FormWindowState = FormWindowState.Normal
    Public form_Left As Integer = 0
    Public form_Top As Integer = 0
    Public form_Width As Integer = 1507
    Public form_Height As Integer = 623

    Private Function Options_path() As String
        Return Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\" + Application.CompanyName + "\" + Application.ProductName + "\Options.json"
    End Function

    ''' <summary>
    ''' Reads the saved options; with no file the defaults stand.
    ''' </summary>
    Public Sub Options_load()
        If File.Exists(Options_path()) Then JsonConvert.PopulateObject(File.ReadAllText(Options_path(), System.Text.Encoding.UTF8), Me)
    End Sub

    Public Sub Options_save()
        File.WriteAllText(Options_path(), JsonConvert.SerializeObject(Me, Formatting.Indented), System.Text.Encoding.UTF8)
    End Sub
End Class
