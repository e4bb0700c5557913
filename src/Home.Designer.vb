<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Home
    Inherits DevComponents.DotNetBar.OfficeForm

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
        Me.ButtAbout = New DevComponents.DotNetBar.ButtonX()
        Me.ButtSuggest = New DevComponents.DotNetBar.ButtonX()
        Me.ButtHistory = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'ButtAbout
        '
        Me.ButtAbout.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtAbout.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtAbout.Location = New System.Drawing.Point(12, 12)
        Me.ButtAbout.Name = "ButtAbout"
        Me.ButtAbout.Size = New System.Drawing.Size(96, 35)
        Me.ButtAbout.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtAbout.TabIndex = 0
        Me.ButtAbout.Text = "About"
        '
        'ButtSuggest
        '
        Me.ButtSuggest.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtSuggest.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtSuggest.Location = New System.Drawing.Point(114, 12)
        Me.ButtSuggest.Name = "ButtSuggest"
        Me.ButtSuggest.Size = New System.Drawing.Size(96, 35)
        Me.ButtSuggest.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtSuggest.TabIndex = 1
        Me.ButtSuggest.Text = "Suggest"
        '
        'ButtHistory
        '
        Me.ButtHistory.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtHistory.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtHistory.Location = New System.Drawing.Point(216, 12)
        Me.ButtHistory.Name = "ButtHistory"
        Me.ButtHistory.Size = New System.Drawing.Size(96, 35)
        Me.ButtHistory.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtHistory.TabIndex = 2
        Me.ButtHistory.Text = "History"
        '
        'Home
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 59)
        Me.Controls.Add(Me.ButtHistory)
        Me.Controls.Add(Me.ButtSuggest)
        Me.Controls.Add(Me.ButtAbout)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Home"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MessageBox Creator"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtAbout As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtSuggest As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtHistory As DevComponents.DotNetBar.ButtonX
End Class
