' Declares the designer-managed half of a partial Windows Forms form: its labels, panels, button,
' three timers and a context menu with a copy item, plus three private state fields. WithEvents on
' each control lets event handlers elsewhere in the class bind through Handles clauses, and the
' fields keep state between those handlers.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    'Erforderlich für den Windows Form-Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a new control to any WithEvents field moves its Handles-clause handlers to that
    ''' control.
    ''' </summary>
    Friend WithEvents A248 As System.Windows.Forms.Label
    Friend WithEvents A249 As System.Windows.Forms.Label
    Friend WithEvents A250 As System.Windows.Forms.Label
    Friend WithEvents A251 As System.Windows.Forms.Label
    Friend WithEvents A252 As System.Windows.Forms.Label
    Friend WithEvents A253 As System.Windows.Forms.Label
    Friend WithEvents A254 As System.Windows.Forms.Label
    Friend WithEvents A255 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents KopierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HiMeasure As System.Windows.Forms.Panel
    Friend WithEvents A032 As System.Windows.Forms.Label
    Friend WithEvents A031 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As Label
    Friend WithEvents Timer3 As Timer

    ''' <summary>
    ''' These two have no As clause, so they are typed Object and start as Nothing.
    ''' </summary>
    Private ascSel
    Private otherInstance
    ''' <summary>
    ''' Holds Nothing until first assigned.
    ''' </summary>
    Private lastTS As String
End Class
