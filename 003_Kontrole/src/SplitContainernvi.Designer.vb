<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplitContainernvi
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
        Me.PanelDrugi2 = New Kontrole.PanelDrugi()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelDrugi1 = New Kontrole.PanelDrugi()
        Me.ButtonFilter1 = New Kontrole.ButtonFilter()
        Me.PanelDrugi2.SuspendLayout()
        Me.PanelDrugi1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelDrugi2
        '
        Me.PanelDrugi2.Arrow = Kontrole.PanelDrugi.e_arrow.None
        Me.PanelDrugi2.BackColor = System.Drawing.Color.Transparent
        Me.PanelDrugi2.CheckButton = False
        Me.PanelDrugi2.Checked = False
        Me.PanelDrugi2.ColorBase = System.Drawing.Color.Black
        Me.PanelDrugi2.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PanelDrugi2.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PanelDrugi2.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PanelDrugi2.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PanelDrugi2.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PanelDrugi2.ColorOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PanelDrugi2.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PanelDrugi2.ColorPress = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelDrugi2.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelDrugi2.Controls.Add(Me.Panel1)
        Me.PanelDrugi2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelDrugi2.FadingSpeed = 35
        Me.PanelDrugi2.GroupPos = Kontrole.PanelDrugi.e_groupPos.None
        Me.PanelDrugi2.ImageLocation = Kontrole.PanelDrugi.e_imagelocation.Top
        Me.PanelDrugi2.ImageOffset = 0
        Me.PanelDrugi2.IsPressed = False
        Me.PanelDrugi2.KeepPress = False
        Me.PanelDrugi2.Location = New System.Drawing.Point(0, 30)
        Me.PanelDrugi2.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.PanelDrugi2.MenuPos = New System.Drawing.Point(0, 0)
        Me.PanelDrugi2.Name = "PanelDrugi2"
        Me.PanelDrugi2.Padding = New System.Windows.Forms.Padding(3)
        Me.PanelDrugi2.Radius = 6
        Me.PanelDrugi2.ShowBase = Kontrole.PanelDrugi.e_showbase.Yes
        Me.PanelDrugi2.Size = New System.Drawing.Size(334, 184)
        Me.PanelDrugi2.SplitButton = Kontrole.PanelDrugi.e_splitbutton.No
        Me.PanelDrugi2.SplitDistance = 0
        Me.PanelDrugi2.TabIndex = 1
        Me.PanelDrugi2.Text = Nothing
        Me.PanelDrugi2.Title = ""
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(328, 178)
        Me.Panel1.TabIndex = 0
        '
        'PanelDrugi1
        '
        Me.PanelDrugi1.Arrow = Kontrole.PanelDrugi.e_arrow.None
        Me.PanelDrugi1.BackColor = System.Drawing.Color.Transparent
        Me.PanelDrugi1.CheckButton = False
        Me.PanelDrugi1.Checked = False
        Me.PanelDrugi1.ColorBase = System.Drawing.Color.Black
        Me.PanelDrugi1.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PanelDrugi1.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PanelDrugi1.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PanelDrugi1.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PanelDrugi1.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PanelDrugi1.ColorOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PanelDrugi1.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PanelDrugi1.ColorPress = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelDrugi1.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelDrugi1.Controls.Add(Me.ButtonFilter1)
        Me.PanelDrugi1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelDrugi1.FadingSpeed = 35
        Me.PanelDrugi1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.PanelDrugi1.GroupPos = Kontrole.PanelDrugi.e_groupPos.None
        Me.PanelDrugi1.ImageLocation = Kontrole.PanelDrugi.e_imagelocation.Left
        Me.PanelDrugi1.ImageOffset = 0
        Me.PanelDrugi1.IsPressed = False
        Me.PanelDrugi1.KeepPress = False
        Me.PanelDrugi1.Location = New System.Drawing.Point(0, 0)
        Me.PanelDrugi1.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.PanelDrugi1.MenuPos = New System.Drawing.Point(0, 0)
        Me.PanelDrugi1.Name = "PanelDrugi1"
        Me.PanelDrugi1.Radius = 6
        Me.PanelDrugi1.ShowBase = Kontrole.PanelDrugi.e_showbase.Yes
        Me.PanelDrugi1.Size = New System.Drawing.Size(334, 30)
        Me.PanelDrugi1.SplitButton = Kontrole.PanelDrugi.e_splitbutton.No
        Me.PanelDrugi1.SplitDistance = 0
        Me.PanelDrugi1.TabIndex = 0
        Me.PanelDrugi1.Text = " "
        Me.PanelDrugi1.Title = "freg"
        '
        'ButtonFilter1
        '
        Me.ButtonFilter1.Arrow = Kontrole.ButtonFilter.e_arrow.None
        Me.ButtonFilter1.BackColor = System.Drawing.Color.Transparent
        Me.ButtonFilter1.CheckButton = False
        Me.ButtonFilter1.Checked = False
        Me.ButtonFilter1.ColorBase = System.Drawing.Color.Black
        Me.ButtonFilter1.ColorBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFilter1.ColorCheckBase = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFilter1.ColorCheckBaseStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFilter1.ColorCheckOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFilter1.ColorCheckOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFilter1.ColorOn = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFilter1.ColorOnStroke = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFilter1.ColorPress = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonFilter1.ColorPressStroke = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonFilter1.FadingSpeed = 35
        Me.ButtonFilter1.FlatAppearance.BorderSize = 0
        Me.ButtonFilter1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFilter1.GroupPos = Kontrole.ButtonFilter.e_groupPos.None
        Me.ButtonFilter1.ImageLocation = Kontrole.ButtonFilter.e_imagelocation.Top
        Me.ButtonFilter1.ImageOffset = 0
        Me.ButtonFilter1.IsPressed = False
        Me.ButtonFilter1.KeepPress = False
        Me.ButtonFilter1.Location = New System.Drawing.Point(306, 4)
        Me.ButtonFilter1.MaxImageSize = New System.Drawing.Point(0, 0)
        Me.ButtonFilter1.MenuPos = New System.Drawing.Point(0, 0)
        Me.ButtonFilter1.Name = "ButtonFilter1"
        Me.ButtonFilter1.Radius = 6
        Me.ButtonFilter1.ShowBase = Kontrole.ButtonFilter.e_showbase.Yes
        Me.ButtonFilter1.Size = New System.Drawing.Size(25, 20)
        Me.ButtonFilter1.SplitButton = Kontrole.ButtonFilter.e_splitbutton.No
        Me.ButtonFilter1.SplitDistance = 0
        Me.ButtonFilter1.TabIndex = 0
        Me.ButtonFilter1.Text = "ButtonFilter1"
        Me.ButtonFilter1.Title = ""
        Me.ButtonFilter1.UseVisualStyleBackColor = False
        '
        'SplitContainernvi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.PanelDrugi2)
        Me.Controls.Add(Me.PanelDrugi1)
        Me.Name = "SplitContainernvi"
        Me.Size = New System.Drawing.Size(334, 214)
        Me.PanelDrugi2.ResumeLayout(False)
        Me.PanelDrugi1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelDrugi1 As Kontrole.PanelDrugi
    Friend WithEvents PanelDrugi2 As Kontrole.PanelDrugi
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonFilter1 As Kontrole.ButtonFilter

End Class
