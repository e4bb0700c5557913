Imports System.ComponentModel
Imports DevComponents.DotNetBar

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class suggest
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(suggest))
        Me.SuggestTilte = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.ButtSend = New DevComponents.DotNetBar.ButtonX()
        Me.TBSubject = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.ComboItem5 = New DevComponents.Editors.ComboItem()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.TBEmail = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.TBName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TBMessage = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelSent = New DevComponents.DotNetBar.LabelX()
        Me.Timeremail = New System.Windows.Forms.Timer(Me.components)
        Me.Labelpleasewait = New DevComponents.DotNetBar.LabelX()
        Me.SuperTooltip1 = New DevComponents.DotNetBar.SuperTooltip()
        Me.SuspendLayout()
        '
        'SuggestTilte
        '
        '
        '
        '
        Me.SuggestTilte.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SuggestTilte.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuggestTilte.Location = New System.Drawing.Point(5, -9)
        Me.SuggestTilte.Name = "SuggestTilte"
        Me.SuggestTilte.Size = New System.Drawing.Size(359, 70)
        Me.SuggestTilte.TabIndex = 0
        Me.SuggestTilte.Text = "<b><font size=""+6""><i>Suggest</i><font color=""#B02B2C""> Something</font></font>" & _
    "</b>"
        '
        'ButtSend
        '
        Me.ButtSend.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtSend.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtSend.Location = New System.Drawing.Point(264, 272)
        Me.ButtSend.Name = "ButtSend"
        Me.ButtSend.Size = New System.Drawing.Size(96, 35)
        Me.ButtSend.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtSend.TabIndex = 1
        Me.ButtSend.Text = "Send"
        '
        'TBSubject
        '
        Me.TBSubject.DisplayMember = "Text"
        Me.TBSubject.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.TBSubject.FocusHighlightEnabled = True
        Me.TBSubject.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBSubject.FormattingEnabled = True
        Me.TBSubject.ItemHeight = 18
        Me.TBSubject.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3, Me.ComboItem4, Me.ComboItem5})
        Me.TBSubject.Location = New System.Drawing.Point(107, 127)
        Me.TBSubject.Name = "TBSubject"
        Me.TBSubject.Size = New System.Drawing.Size(276, 24)
        Me.TBSubject.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.TBSubject, New DevComponents.DotNetBar.SuperTooltipInfo("Subject", "Message Box Creater", "Use the dropdown to select a subject or type in your subject.", Nothing, My.Resources.Resources.Message1, DevComponents.DotNetBar.eTooltipColor.Lime))
        Me.TBSubject.TabIndex = 2
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "Report Software Bug"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "Suggest A Idea or feature"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "Question"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "How to earn money using this software"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "Other"
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LabelX1.Location = New System.Drawing.Point(34, 127)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(67, 24)
        Me.LabelX1.TabIndex = 3
        Me.LabelX1.Text = "Subject:"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'TBEmail
        '
        '
        '
        '
        Me.TBEmail.Border.Class = "TextBoxBorder"
        Me.TBEmail.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TBEmail.FocusHighlightEnabled = True
        Me.TBEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.TBEmail.Location = New System.Drawing.Point(107, 97)
        Me.TBEmail.Name = "TBEmail"
        Me.TBEmail.Size = New System.Drawing.Size(276, 24)
        Me.SuperTooltip1.SetSuperTooltip(Me.TBEmail, New DevComponents.DotNetBar.SuperTooltipInfo("Your Email", "Message Box Creater", "This is needed so that we can contact you.", Nothing, My.Resources.Resources.Message1, DevComponents.DotNetBar.eTooltipColor.Lime))
        Me.TBEmail.TabIndex = 4
        '
        'LabelX2
        '
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LabelX2.Location = New System.Drawing.Point(12, 97)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(88, 24)
        Me.LabelX2.TabIndex = 5
        Me.LabelX2.Text = "Your Email:"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX3
        '
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LabelX3.Location = New System.Drawing.Point(12, 67)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(88, 24)
        Me.LabelX3.TabIndex = 7
        Me.LabelX3.Text = "Your Name:"
        Me.LabelX3.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'TBName
        '
        '
        '
        '
        Me.TBName.Border.Class = "TextBoxBorder"
        Me.TBName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TBName.FocusHighlightEnabled = True
        Me.TBName.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.TBName.Location = New System.Drawing.Point(107, 67)
        Me.TBName.Name = "TBName"
        Me.TBName.Size = New System.Drawing.Size(276, 24)
        Me.SuperTooltip1.SetSuperTooltip(Me.TBName, New DevComponents.DotNetBar.SuperTooltipInfo("Your Name ", "Message Box Creater", "This is needed as if your idea gets used we will add it to the software. You will " & _
            "also be contacted using the email you enter.", Nothing, My.Resources.Resources.Message1, DevComponents.DotNetBar.eTooltipColor.Lime))
        Me.TBName.TabIndex = 6
        '
        'TBMessage
        '
        '
        '
        '
        Me.TBMessage.Border.Class = "TextBoxBorder"
        Me.TBMessage.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TBMessage.FocusHighlightEnabled = True
        Me.TBMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.TBMessage.Location = New System.Drawing.Point(107, 157)
        Me.TBMessage.Multiline = True
        Me.TBMessage.Name = "TBMessage"
        Me.TBMessage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TBMessage.Size = New System.Drawing.Size(276, 109)
        Me.SuperTooltip1.SetSuperTooltip(Me.TBMessage, New DevComponents.DotNetBar.SuperTooltipInfo("Your Message", "Message Box Creater", "Please be as detailed as possible in your message for us to assist you.", Nothing, My.Resources.Resources.Message1, DevComponents.DotNetBar.eTooltipColor.Lime))
        Me.TBMessage.TabIndex = 8
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Location = New System.Drawing.Point(5, 272)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(89, 35)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 9
        Me.ButtonX1.Text = "Close"
        '
        'LabelSent
        '
        '
        '
        '
        Me.LabelSent.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelSent.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSent.ForeColor = System.Drawing.Color.Green
        Me.LabelSent.Location = New System.Drawing.Point(12, 157)
        Me.LabelSent.Name = "LabelSent"
        Me.LabelSent.Size = New System.Drawing.Size(89, 109)
        Me.LabelSent.TabIndex = 10
        Me.LabelSent.Text = "Message " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sent !"
        Me.LabelSent.Visible = False
        '
        'Timeremail
        '
        Me.Timeremail.Interval = 500
        '
        'Labelpleasewait
        '
        '
        '
        '
        Me.Labelpleasewait.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Labelpleasewait.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelpleasewait.ForeColor = System.Drawing.Color.Black
        Me.Labelpleasewait.Location = New System.Drawing.Point(107, 272)
        Me.Labelpleasewait.Name = "Labelpleasewait"
        Me.Labelpleasewait.Size = New System.Drawing.Size(158, 40)
        Me.Labelpleasewait.TabIndex = 11
        Me.Labelpleasewait.Text = "Please wait...."
        Me.Labelpleasewait.Visible = False
        '
        'SuperTooltip1
        '
        Me.SuperTooltip1.HoverDelayMultiplier = 0
        Me.SuperTooltip1.ShowTooltipImmediately = True
        '
        'suggest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(410, 335)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelSent)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.TBMessage)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.TBName)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.TBEmail)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.TBSubject)
        Me.Controls.Add(Me.ButtSend)
        Me.Controls.Add(Me.SuggestTilte)
        Me.Controls.Add(Me.Labelpleasewait)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "suggest"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Suggest Something || MessageBox Creator"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SuggestTilte As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents ButtSend As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TBSubject As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TBEmail As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TBName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TBMessage As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelSent As DevComponents.DotNetBar.LabelX
    Friend WithEvents Timeremail As System.Windows.Forms.Timer
    Friend WithEvents Labelpleasewait As DevComponents.DotNetBar.LabelX
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem5 As DevComponents.Editors.ComboItem
    Friend WithEvents SuperTooltip1 As DevComponents.DotNetBar.SuperTooltip
End Class
