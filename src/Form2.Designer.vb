<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(400, 250)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Each row of the picture is one generation of a row of cells, the newest at the top." & _
            vbCrLf & vbCrLf & _
            "Rule type: 2 col, 3 col (tot), 3 col (sym) or N col (tot). Only the panel of the chosen rule type can be changed." & _
            vbCrLf & vbCrLf & _
            "2 Colour rule: tick the neighbourhoods (left, centre, right cell; X live, O dead) whose centre cell lives in the next generation. " & _
            "Totalizer rules: the new colour follows the sum of the three colours. Symmetric rule: the new colour of each neighbourhood shown; any other becomes 1. " & _
            "Each rule number is the same rule written as one number." & _
            vbCrLf & vbCrLf & _
            "Initial state: a single dot, two dots, a block of 41 cells or random cells. View scale: Large shows the middle 300 cells, Small all of them." & _
            vbCrLf & vbCrLf & _
            "Pause and Restart stop and go on; Reset starts again from the initial state."
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 268)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.Text = "Help"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
