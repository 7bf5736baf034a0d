''' <summary>
''' Edits four after-templation flags held in opt: checkboxes are filled from opt on load and copied
''' back only on Save, so Cancel or closing otherwise discards changes.
''' </summary>
Public Class FormOptions

    Private Sub FormOptions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each checkbox has the same name as the opt field it mirrors, so a new flag needs a line
        ' here and in ButtonSave_Click.
        Me.afterTemplationDeleteDouble.Checked = opt.afterTemplationDeleteDouble
        Me.afterTemplationDeleteEmpty.Checked = opt.afterTemplationDeleteEmpty
        Me.afterTemplationLowercase.Checked = opt.afterTemplationLowercase
        Me.afterTemplationSort.Checked = opt.afterTemplationSort
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        opt.afterTemplationDeleteDouble = Me.afterTemplationDeleteDouble.Checked
        opt.afterTemplationDeleteEmpty = Me.afterTemplationDeleteEmpty.Checked
        opt.afterTemplationLowercase = Me.afterTemplationLowercase.Checked
        opt.afterTemplationSort = Me.afterTemplationSort.Checked
        Me.Close()
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub
End Class
