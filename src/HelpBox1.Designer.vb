<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HelpBox1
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
        Me.helpText = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'helpText
        '
        Me.helpText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.helpText.Multiline = True
        Me.helpText.Name = "helpText"
        Me.helpText.ReadOnly = True
        Me.helpText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.helpText.TabIndex = 0
        Me.helpText.Text = "Variable: the name of the short variable that holds the walk state." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Increment: how much the state value grows at each step." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Command to include at end of script (optional): run once the last waypoint is reached." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "sethello 0: when ticked, the first block adds ""sethello 0""." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Waypoints (X, Y, Z): one point a line, such as 100, -250, 30. A line that is not three numbers is written as typed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Generate: writes the walk script into the Walk Script box." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Generate Similar: the same script with one random offset added to every point: X and Y 5 to 49, Z 1 to 14, either sign." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Copy to Clipboard: puts the script on the clipboard." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Tools > Clear All: empties every box and unticks sethello 0."
        '
        'HelpBox1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 260)
        Me.Controls.Add(Me.helpText)
        Me.Name = "HelpBox1"
        Me.Text = "MW-WalkGen Help"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents helpText As System.Windows.Forms.TextBox

End Class
