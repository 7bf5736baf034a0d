' Declares the form's four text-box panes WithEvents, so methods in the class can handle their
' events through Handles clauses.
Partial Class FormMain
    Inherits System.Windows.Forms.Form

    Private WithEvents SourceList As System.Windows.Forms.TextBox
    Private WithEvents TemplateList As System.Windows.Forms.TextBox
    Private WithEvents FilterList As System.Windows.Forms.TextBox
    Private WithEvents ResultList As System.Windows.Forms.TextBox
End Class
