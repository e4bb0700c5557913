<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class history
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(history))
        Me.ButtClose = New DevComponents.DotNetBar.ButtonX()
        Me.ButtDelete = New DevComponents.DotNetBar.ButtonX()
        Me.LBHistory = New System.Windows.Forms.ListBox()
        Me.TBURL = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SuspendLayout()
        '
        'ButtClose
        '
        Me.ButtClose.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtClose.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtClose.Location = New System.Drawing.Point(12, 290)
        Me.ButtClose.Name = "ButtClose"
        Me.ButtClose.Size = New System.Drawing.Size(86, 35)
        Me.ButtClose.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtClose.TabIndex = 0
        Me.ButtClose.Text = "Close"
        '
        'ButtDelete
        '
        Me.ButtDelete.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtDelete.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtDelete.Location = New System.Drawing.Point(138, 290)
        Me.ButtDelete.Name = "ButtDelete"
        Me.ButtDelete.Size = New System.Drawing.Size(86, 35)
        Me.ButtDelete.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtDelete.TabIndex = 1
        Me.ButtDelete.Text = "Delete"
        '
        'LBHistory
        '
        Me.LBHistory.FormattingEnabled = True
        Me.LBHistory.Location = New System.Drawing.Point(12, 38)
        Me.LBHistory.Name = "LBHistory"
        Me.LBHistory.ScrollAlwaysVisible = True
        Me.LBHistory.Size = New System.Drawing.Size(212, 238)
        Me.LBHistory.TabIndex = 3
        '
        'TBURL
        '
        Me.TBURL.Border.Class = "TextBoxBorder"
        Me.TBURL.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TBURL.Location = New System.Drawing.Point(12, 12)
        Me.TBURL.Name = "TBURL"
        Me.TBURL.ReadOnly = True
        Me.TBURL.Size = New System.Drawing.Size(212, 20)
        Me.TBURL.TabIndex = 4
        '
        'history
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(240, 335)
        Me.ControlBox = False
        Me.Controls.Add(Me.TBURL)
        Me.Controls.Add(Me.LBHistory)
        Me.Controls.Add(Me.ButtDelete)
        Me.Controls.Add(Me.ButtClose)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "history"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MessageBox Creator || My History"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtClose As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtDelete As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LBHistory As System.Windows.Forms.ListBox
    Friend WithEvents TBURL As DevComponents.DotNetBar.Controls.TextBoxX
End Class
