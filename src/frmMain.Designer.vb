Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents grpInptOptions As GroupBox
    Friend WithEvents tabMain As TabControl
    Friend WithEvents DataGridTableStyle1 As DataGridTableStyle
    Friend WithEvents tabConfig As TabPage
    Friend WithEvents lblTabConfig As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Panel1 As Panel
    Public WithEvents MainMenu As MenuStrip
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents menuConnect As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripSeparator
    Friend WithEvents menuExit As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents menuAbout As ToolStripMenuItem
    Friend WithEvents menuGalnoRioDoc As ToolStripMenuItem

    Private dsClaim As New DataSet
    Private dsCheck As New DataSet
    Private dsLog As New DataSet

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
