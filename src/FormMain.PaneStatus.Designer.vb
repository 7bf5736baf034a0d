Option Explicit On


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents ImgMenu_Filter_Paste As ToolStripButton
    Friend WithEvents ImgMenu_Template_ClearTags As ToolStripButton
    Friend WithEvents ImgMenu_Result_ClearTags As ToolStripButton
    Friend WithEvents ImgMenu_Filter_ClearTags As ToolStripButton
    Friend WithEvents ImgMenu_Source_AddToFilter As ToolStripButton
    Friend WithEvents ImgMenu_Result_AddToTemplate As ToolStripButton
    Friend WithEvents TextStatus0 As StatusStrip
    Friend WithEvents TextStatus0_label As ToolStripStatusLabel
    Friend WithEvents TextStatus1 As StatusStrip
    Friend WithEvents TextStatus1_label As ToolStripStatusLabel
    Friend WithEvents TextStatus3 As StatusStrip
    Friend WithEvents TextStatus3_Label As ToolStripStatusLabel
    Friend WithEvents TextStatus2 As StatusStrip
    Friend WithEvents TextStatus2_Label As ToolStripStatusLabel
    Friend WithEvents Resizer1 As Button
    Friend WithEvents Resizer2 As Button
    Friend WithEvents Resizer3 As Button
    Friend WithEvents ToolStripMenuItem11 As ToolStripSeparator
    Friend WithEvents Menu_Source_CodeHTML As ToolStripMenuItem
    Friend WithEvents Menu_Source_DecodeHTML As ToolStripMenuItem
    Friend WithEvents Menu_Combinator As ToolStripMenuItem

End Class
