<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Justhideshow_HowToUse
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
        Me.StepsLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'StepsLabel
        '
        Me.StepsLabel.Location = New System.Drawing.Point(12, 9)
        Me.StepsLabel.Name = "StepsLabel"
        Me.StepsLabel.Size = New System.Drawing.Size(400, 75)
        Me.StepsLabel.TabIndex = 0
        Me.StepsLabel.Text = "1. Type the file's path in the File Path box, or click Browse to pick the file." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "2. Click Hide to hide the file, or Show to make it visible again." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "3. With an empty path, Hide and Show say ""No file selected"" and do nothing." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Hide and Show replace the file's other attributes, so a read-only flag is cleared."
        '
        'Justhideshow_HowToUse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 93)
        Me.Controls.Add(Me.StepsLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Justhideshow_HowToUse"
        Me.Text = "How to Use"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StepsLabel As System.Windows.Forms.Label

End Class
