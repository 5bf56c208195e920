<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sort
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sort))
        Me.btnNext = New Kontrole.ButtonFilter()
        Me.btnLast = New Kontrole.ButtonFilter()
        Me.btnPrevious = New Kontrole.ButtonFilter()
        Me.btnFirst = New Kontrole.ButtonFilter()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ButtonFilter1 = New Kontrole.ButtonFilter()
        Me.ButtonFilter2 = New Kontrole.ButtonFilter()
        Dim DodajOpis As System.Windows.Forms.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'btnNext
        '
        Me.btnNext.Arrow = Kontrole.ButtonFilter.e_arrow.Right
        Me.btnNext.BackColor = System.Drawing.Color.Transparent
        Me.btnNext.CheckButton = False
        Me.btnNext.Checked = False
        Me.btnNext.ColorBase = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(2, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.btnNext.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnNext.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnNext.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.btnNext.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnNext.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.btnNext.ColorOn = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.btnNext.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.btnNext.ColorPress = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnNext.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnNext.FadingSpeed = 35
        Me.btnNext.FlatAppearance.BorderSize = 0
        Me.btnNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNext.GroupPos = Kontrole.ButtonFilter.e_groupPos.None
        Me.btnNext.Image = CType(resources.GetObject("btnNext.Image"), System.Drawing.Image)
        Me.btnNext.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.ImageOverCaption
        Me.btnNext.ImageOffset = 5
        Me.btnNext.IsPressed = False
        Me.btnNext.KeepPress = False
        Me.btnNext.Location = New System.Drawing.Point(9, 81)
        Me.btnNext.MaxImageSize = New System.Drawing.Point(16, 16)
        Me.btnNext.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Radius = 6
        Me.btnNext.ShowBase = Kontrole.ButtonFilter.e_showbase.Always
        Me.btnNext.Size = New System.Drawing.Size(30, 30)
        Me.btnNext.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.btnNext.SplitDistance = 0
        Me.btnNext.TabIndex = 13
        Me.btnNext.Title = ""
        Me.btnNext.UseVisualStyleBackColor = True
        Me.btnNext.zcx = CType(0, Single)
        '
        'btnLast
        '
        Me.btnLast.Arrow = Kontrole.ButtonFilter.e_arrow.Right
        Me.btnLast.BackColor = System.Drawing.Color.Transparent
        Me.btnLast.CheckButton = False
        Me.btnLast.Checked = False
        Me.btnLast.ColorBase = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(2, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.btnLast.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnLast.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnLast.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.btnLast.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnLast.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.btnLast.ColorOn = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.btnLast.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.btnLast.ColorPress = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnLast.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnLast.FadingSpeed = 35
        Me.btnLast.FlatAppearance.BorderSize = 0
        Me.btnLast.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLast.GroupPos = Kontrole.ButtonFilter.e_groupPos.None
        Me.btnLast.Image = CType(resources.GetObject("btnLast.Image"), System.Drawing.Image)
        Me.btnLast.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.ImageOverCaption
        Me.btnLast.ImageOffset = 5
        Me.btnLast.IsPressed = False
        Me.btnLast.KeepPress = False
        Me.btnLast.Location = New System.Drawing.Point(9, 113)
        Me.btnLast.MaxImageSize = New System.Drawing.Point(16, 16)
        Me.btnLast.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnLast.Name = "btnLast"
        Me.btnLast.Radius = 6
        Me.btnLast.ShowBase = Kontrole.ButtonFilter.e_showbase.Always
        Me.btnLast.Size = New System.Drawing.Size(30, 30)
        Me.btnLast.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.btnLast.SplitDistance = 0
        Me.btnLast.TabIndex = 12
        Me.btnLast.Title = ""
        Me.btnLast.UseVisualStyleBackColor = True
        Me.btnLast.zcx = CType(0, Single)
        '
        'btnPrevious
        '
        Me.btnPrevious.Arrow = Kontrole.ButtonFilter.e_arrow.Right
        Me.btnPrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnPrevious.CheckButton = False
        Me.btnPrevious.Checked = False
        Me.btnPrevious.ColorBase = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(2, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.btnPrevious.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnPrevious.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPrevious.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.btnPrevious.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnPrevious.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.btnPrevious.ColorOn = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.btnPrevious.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.btnPrevious.ColorPress = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnPrevious.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnPrevious.FadingSpeed = 35
        Me.btnPrevious.FlatAppearance.BorderSize = 0
        Me.btnPrevious.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrevious.GroupPos = Kontrole.ButtonFilter.e_groupPos.None
        Me.btnPrevious.Image = CType(resources.GetObject("btnPrevious.Image"), System.Drawing.Image)
        Me.btnPrevious.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.ImageOverCaption
        Me.btnPrevious.ImageOffset = 5
        Me.btnPrevious.IsPressed = False
        Me.btnPrevious.KeepPress = False
        Me.btnPrevious.Location = New System.Drawing.Point(9, 40)
        Me.btnPrevious.MaxImageSize = New System.Drawing.Point(16, 16)
        Me.btnPrevious.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Radius = 6
        Me.btnPrevious.ShowBase = Kontrole.ButtonFilter.e_showbase.Always
        Me.btnPrevious.Size = New System.Drawing.Size(30, 30)
        Me.btnPrevious.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.btnPrevious.SplitDistance = 0
        Me.btnPrevious.TabIndex = 11
        Me.btnPrevious.Title = ""
        Me.btnPrevious.UseVisualStyleBackColor = True
        Me.btnPrevious.zcx = CType(0, Single)
        '
        'btnFirst
        '
        Me.btnFirst.Arrow = Kontrole.ButtonFilter.e_arrow.Right
        Me.btnFirst.BackColor = System.Drawing.Color.Transparent
        Me.btnFirst.CheckButton = False
        Me.btnFirst.Checked = False
        Me.btnFirst.ColorBase = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(2, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.btnFirst.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.btnFirst.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnFirst.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.btnFirst.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnFirst.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.btnFirst.ColorOn = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.btnFirst.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.btnFirst.ColorPress = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnFirst.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnFirst.FadingSpeed = 35
        Me.btnFirst.FlatAppearance.BorderSize = 0
        Me.btnFirst.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFirst.GroupPos = Kontrole.ButtonFilter.e_groupPos.None
        Me.btnFirst.Image = CType(resources.GetObject("btnFirst.Image"), System.Drawing.Image)
        Me.btnFirst.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.ImageOverCaption
        Me.btnFirst.ImageOffset = 6
        Me.btnFirst.IsPressed = False
        Me.btnFirst.KeepPress = False
        Me.btnFirst.Location = New System.Drawing.Point(9, 9)
        Me.btnFirst.MaxImageSize = New System.Drawing.Point(16, 16)
        Me.btnFirst.MenuPos = New System.Drawing.Point(0, 0)
        Me.btnFirst.Name = "btnFirst"
        Me.btnFirst.Radius = 6
        Me.btnFirst.ShowBase = Kontrole.ButtonFilter.e_showbase.Always
        Me.btnFirst.Size = New System.Drawing.Size(30, 30)
        Me.btnFirst.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.btnFirst.SplitDistance = 0
        Me.btnFirst.TabIndex = 10
        Me.btnFirst.Title = ""
        Me.btnFirst.UseVisualStyleBackColor = True
        Me.btnFirst.zcx = CType(0, Single)
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(45, 9)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(137, 134)
        Me.ListBox1.TabIndex = 9
        '
        'ButtonFilter1
        '
        Me.ButtonFilter1.Arrow = Kontrole.ButtonFilter.e_arrow.Right
        Me.ButtonFilter1.BackColor = System.Drawing.Color.Transparent
        Me.ButtonFilter1.CheckButton = False
        Me.ButtonFilter1.Checked = False
        Me.ButtonFilter1.ColorBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFilter1.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFilter1.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFilter1.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFilter1.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFilter1.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFilter1.ColorOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFilter1.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFilter1.ColorPress = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFilter1.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFilter1.FadingSpeed = 35
        Me.ButtonFilter1.FlatAppearance.BorderSize = 0
        Me.ButtonFilter1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFilter1.GroupPos = Kontrole.ButtonFilter.e_groupPos.None
        Me.ButtonFilter1.Image = My.Resources.Resources.Filter2HS
        Me.ButtonFilter1.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.ImageOverCaption
        Me.ButtonFilter1.ImageOffset = 5
        Me.ButtonFilter1.IsPressed = False
        Me.ButtonFilter1.KeepPress = False
        Me.ButtonFilter1.Location = New System.Drawing.Point(112, 149)
        Me.ButtonFilter1.MaxImageSize = New System.Drawing.Point(16, 16)
        Me.ButtonFilter1.MenuPos = New System.Drawing.Point(0, 0)
        Me.ButtonFilter1.Name = "ButtonFilter1"
        Me.ButtonFilter1.Radius = 6
        Me.ButtonFilter1.ShowBase = Kontrole.ButtonFilter.e_showbase.MouseOn
        Me.ButtonFilter1.Size = New System.Drawing.Size(32, 26)
        Me.ButtonFilter1.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.ButtonFilter1.SplitDistance = 0
        Me.ButtonFilter1.TabIndex = 14
        Me.ButtonFilter1.Title = ""
        Me.ButtonFilter1.UseVisualStyleBackColor = True
        Me.ButtonFilter1.zcx = CType(0, Single)
        '
        'ButtonFilter2
        '
        Me.ButtonFilter2.Arrow = Kontrole.ButtonFilter.e_arrow.Right
        Me.ButtonFilter2.BackColor = System.Drawing.Color.Transparent
        Me.ButtonFilter2.CheckButton = False
        Me.ButtonFilter2.Checked = False
        Me.ButtonFilter2.ColorBase = System.Drawing.Color.Red
        Me.ButtonFilter2.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFilter2.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFilter2.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFilter2.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFilter2.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFilter2.ColorOn = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFilter2.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFilter2.ColorPress = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFilter2.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFilter2.FadingSpeed = 35
        Me.ButtonFilter2.FlatAppearance.BorderSize = 0
        Me.ButtonFilter2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFilter2.GroupPos = Kontrole.ButtonFilter.e_groupPos.None
        Me.ButtonFilter2.Image = My.Resources.Resources.Delete
        Me.ButtonFilter2.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.ImageOverCaption
        Me.ButtonFilter2.ImageOffset = 5
        Me.ButtonFilter2.IsPressed = False
        Me.ButtonFilter2.KeepPress = False
        Me.ButtonFilter2.Location = New System.Drawing.Point(150, 149)
        Me.ButtonFilter2.MaxImageSize = New System.Drawing.Point(16, 16)
        Me.ButtonFilter2.MenuPos = New System.Drawing.Point(0, 0)
        Me.ButtonFilter2.Name = "ButtonFilter2"
        Me.ButtonFilter2.Radius = 6
        Me.ButtonFilter2.ShowBase = Kontrole.ButtonFilter.e_showbase.MouseOn
        Me.ButtonFilter2.Size = New System.Drawing.Size(32, 26)
        Me.ButtonFilter2.SplitButton = Kontrole.ButtonFilter.e_splitbutton.None
        Me.ButtonFilter2.SplitDistance = 0
        Me.ButtonFilter2.TabIndex = 15
        Me.ButtonFilter2.Title = ""
        Me.ButtonFilter2.UseVisualStyleBackColor = True
        Me.ButtonFilter2.zcx = CType(0, Single)
        '
        'Sort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ButtonFilter2)
        Me.Controls.Add(Me.ButtonFilter1)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnLast)
        Me.Controls.Add(Me.btnPrevious)
        Me.Controls.Add(Me.btnFirst)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "Sort"
        Me.Size = New System.Drawing.Size(191, 190)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnNext As Kontrole.ButtonFilter
    Friend WithEvents btnLast As Kontrole.ButtonFilter
    Friend WithEvents btnPrevious As Kontrole.ButtonFilter
    Friend WithEvents btnFirst As Kontrole.ButtonFilter
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ButtonFilter1 As Kontrole.ButtonFilter
    Friend WithEvents ButtonFilter2 As Kontrole.ButtonFilter

End Class
