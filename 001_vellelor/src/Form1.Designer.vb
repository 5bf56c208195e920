<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.flag_16b = New System.Windows.Forms.PictureBox
        Me.flag_16a = New System.Windows.Forms.PictureBox
        Me.lbl_Score16b = New System.Windows.Forms.Label
        Me.lbl_Score16a = New System.Windows.Forms.Label
        Me.lbl_16b = New System.Windows.Forms.Label
        Me.lbl_16a = New System.Windows.Forms.Label
        Me.flag_15b = New System.Windows.Forms.PictureBox
        Me.flag_15a = New System.Windows.Forms.PictureBox
        Me.lbl_Score15b = New System.Windows.Forms.Label
        Me.lbl_Score15a = New System.Windows.Forms.Label
        Me.lbl_15b = New System.Windows.Forms.Label
        Me.lbl_15a = New System.Windows.Forms.Label
        Me.flag_14b = New System.Windows.Forms.PictureBox
        Me.flag_14a = New System.Windows.Forms.PictureBox
        Me.lbl_Score14b = New System.Windows.Forms.Label
        Me.lbl_Score14a = New System.Windows.Forms.Label
        Me.lbl_14b = New System.Windows.Forms.Label
        Me.lbl_14a = New System.Windows.Forms.Label
        Me.flag_22b = New System.Windows.Forms.PictureBox
        Me.flag_22a = New System.Windows.Forms.PictureBox
        Me.lbl_Score22b = New System.Windows.Forms.Label
        Me.lbl_Score22a = New System.Windows.Forms.Label
        Me.lbl_22b = New System.Windows.Forms.Label
        Me.lbl_22a = New System.Windows.Forms.Label
        Me.flag_20b = New System.Windows.Forms.PictureBox
        Me.flag_20a = New System.Windows.Forms.PictureBox
        Me.lbl_Score2ab = New System.Windows.Forms.Label
        Me.lbl_Score20a = New System.Windows.Forms.Label
        Me.lbl_20b = New System.Windows.Forms.Label
        Me.lbl_20a = New System.Windows.Forms.Label
        Me.flag_19b = New System.Windows.Forms.PictureBox
        Me.flag_19a = New System.Windows.Forms.PictureBox
        Me.lbl_Score19b = New System.Windows.Forms.Label
        Me.lbl_Score19a = New System.Windows.Forms.Label
        Me.lbl_19b = New System.Windows.Forms.Label
        Me.lbl_19a = New System.Windows.Forms.Label
        Me.flag_18b = New System.Windows.Forms.PictureBox
        Me.flag_18a = New System.Windows.Forms.PictureBox
        Me.lbl_Score18b = New System.Windows.Forms.Label
        Me.lbl_Score18a = New System.Windows.Forms.Label
        Me.lbl_18b = New System.Windows.Forms.Label
        Me.lbl_18a = New System.Windows.Forms.Label
        Me.flag_23b = New System.Windows.Forms.PictureBox
        Me.flag_23a = New System.Windows.Forms.PictureBox
        Me.lbl_Score23b = New System.Windows.Forms.Label
        Me.lbl_Score23a = New System.Windows.Forms.Label
        Me.lbl_23b = New System.Windows.Forms.Label
        Me.lbl_23a = New System.Windows.Forms.Label
        Me.flag_21b = New System.Windows.Forms.PictureBox
        Me.flag_21a = New System.Windows.Forms.PictureBox
        Me.lbl_Score21b = New System.Windows.Forms.Label
        Me.lbl_Score21a = New System.Windows.Forms.Label
        Me.lbl_21b = New System.Windows.Forms.Label
        Me.lbl_21a = New System.Windows.Forms.Label
        Me.flag_17b = New System.Windows.Forms.PictureBox
        Me.flag_17a = New System.Windows.Forms.PictureBox
        Me.lbl_Score17b = New System.Windows.Forms.Label
        Me.lbl_Score17a = New System.Windows.Forms.Label
        Me.lbl_17b = New System.Windows.Forms.Label
        Me.lbl_17a = New System.Windows.Forms.Label
        Me.flag_13b = New System.Windows.Forms.PictureBox
        Me.flag_13a = New System.Windows.Forms.PictureBox
        Me.lbl_Score13b = New System.Windows.Forms.Label
        Me.lbl_Score13a = New System.Windows.Forms.Label
        Me.lbl_13b = New System.Windows.Forms.Label
        Me.lbl_13a = New System.Windows.Forms.Label
        CType(Me.flag_16b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_16a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_15b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_15a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_14b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_14a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_22b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_22a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_20b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_20a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_19b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_19a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_18b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_18a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_23b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_23a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_21b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_21a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_17b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_17a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_13b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_13a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'flag_16b
        '
        Me.flag_16b.BackColor = System.Drawing.SystemColors.Control
        Me.flag_16b.Location = New System.Drawing.Point(49, 433)
        Me.flag_16b.Name = "flag_16b"
        Me.flag_16b.Size = New System.Drawing.Size(32, 20)
        Me.flag_16b.TabIndex = 221
        Me.flag_16b.TabStop = False
        '
        'flag_16a
        '
        Me.flag_16a.BackColor = System.Drawing.SystemColors.Control
        Me.flag_16a.Location = New System.Drawing.Point(49, 414)
        Me.flag_16a.Name = "flag_16a"
        Me.flag_16a.Size = New System.Drawing.Size(32, 20)
        Me.flag_16a.TabIndex = 220
        Me.flag_16a.TabStop = False
        '
        'lbl_Score16b
        '
        Me.lbl_Score16b.BackColor = System.Drawing.Color.White
        Me.lbl_Score16b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score16b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score16b.Location = New System.Drawing.Point(204, 433)
        Me.lbl_Score16b.Name = "lbl_Score16b"
        Me.lbl_Score16b.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score16b.TabIndex = 219
        Me.lbl_Score16b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Score16a
        '
        Me.lbl_Score16a.BackColor = System.Drawing.Color.White
        Me.lbl_Score16a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score16a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score16a.Location = New System.Drawing.Point(204, 414)
        Me.lbl_Score16a.Name = "lbl_Score16a"
        Me.lbl_Score16a.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score16a.TabIndex = 218
        Me.lbl_Score16a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_16b
        '
        Me.lbl_16b.BackColor = System.Drawing.Color.White
        Me.lbl_16b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_16b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_16b.Location = New System.Drawing.Point(80, 433)
        Me.lbl_16b.Name = "lbl_16b"
        Me.lbl_16b.Size = New System.Drawing.Size(125, 20)
        Me.lbl_16b.TabIndex = 217
        Me.lbl_16b.Text = "D2"
        Me.lbl_16b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_16a
        '
        Me.lbl_16a.BackColor = System.Drawing.Color.White
        Me.lbl_16a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_16a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_16a.Location = New System.Drawing.Point(80, 414)
        Me.lbl_16a.Name = "lbl_16a"
        Me.lbl_16a.Size = New System.Drawing.Size(125, 20)
        Me.lbl_16a.TabIndex = 216
        Me.lbl_16a.Text = "C3"
        Me.lbl_16a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'flag_15b
        '
        Me.flag_15b.BackColor = System.Drawing.SystemColors.Control
        Me.flag_15b.Location = New System.Drawing.Point(49, 309)
        Me.flag_15b.Name = "flag_15b"
        Me.flag_15b.Size = New System.Drawing.Size(32, 20)
        Me.flag_15b.TabIndex = 215
        Me.flag_15b.TabStop = False
        '
        'flag_15a
        '
        Me.flag_15a.BackColor = System.Drawing.SystemColors.Control
        Me.flag_15a.Location = New System.Drawing.Point(49, 290)
        Me.flag_15a.Name = "flag_15a"
        Me.flag_15a.Size = New System.Drawing.Size(32, 20)
        Me.flag_15a.TabIndex = 214
        Me.flag_15a.TabStop = False
        '
        'lbl_Score15b
        '
        Me.lbl_Score15b.BackColor = System.Drawing.Color.White
        Me.lbl_Score15b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score15b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score15b.Location = New System.Drawing.Point(204, 309)
        Me.lbl_Score15b.Name = "lbl_Score15b"
        Me.lbl_Score15b.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score15b.TabIndex = 213
        Me.lbl_Score15b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Score15a
        '
        Me.lbl_Score15a.BackColor = System.Drawing.Color.White
        Me.lbl_Score15a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score15a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score15a.Location = New System.Drawing.Point(204, 290)
        Me.lbl_Score15a.Name = "lbl_Score15a"
        Me.lbl_Score15a.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score15a.TabIndex = 212
        Me.lbl_Score15a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_15b
        '
        Me.lbl_15b.BackColor = System.Drawing.Color.White
        Me.lbl_15b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_15b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_15b.Location = New System.Drawing.Point(80, 309)
        Me.lbl_15b.Name = "lbl_15b"
        Me.lbl_15b.Size = New System.Drawing.Size(125, 20)
        Me.lbl_15b.TabIndex = 211
        Me.lbl_15b.Text = "D2"
        Me.lbl_15b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_15a
        '
        Me.lbl_15a.BackColor = System.Drawing.Color.White
        Me.lbl_15a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_15a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_15a.Location = New System.Drawing.Point(80, 290)
        Me.lbl_15a.Name = "lbl_15a"
        Me.lbl_15a.Size = New System.Drawing.Size(125, 20)
        Me.lbl_15a.TabIndex = 210
        Me.lbl_15a.Text = "C3"
        Me.lbl_15a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'flag_14b
        '
        Me.flag_14b.BackColor = System.Drawing.SystemColors.Control
        Me.flag_14b.Location = New System.Drawing.Point(49, 195)
        Me.flag_14b.Name = "flag_14b"
        Me.flag_14b.Size = New System.Drawing.Size(32, 20)
        Me.flag_14b.TabIndex = 209
        Me.flag_14b.TabStop = False
        '
        'flag_14a
        '
        Me.flag_14a.BackColor = System.Drawing.SystemColors.Control
        Me.flag_14a.Location = New System.Drawing.Point(49, 176)
        Me.flag_14a.Name = "flag_14a"
        Me.flag_14a.Size = New System.Drawing.Size(32, 20)
        Me.flag_14a.TabIndex = 208
        Me.flag_14a.TabStop = False
        '
        'lbl_Score14b
        '
        Me.lbl_Score14b.BackColor = System.Drawing.Color.White
        Me.lbl_Score14b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score14b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score14b.Location = New System.Drawing.Point(204, 195)
        Me.lbl_Score14b.Name = "lbl_Score14b"
        Me.lbl_Score14b.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score14b.TabIndex = 207
        Me.lbl_Score14b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Score14a
        '
        Me.lbl_Score14a.BackColor = System.Drawing.Color.White
        Me.lbl_Score14a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score14a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score14a.Location = New System.Drawing.Point(204, 176)
        Me.lbl_Score14a.Name = "lbl_Score14a"
        Me.lbl_Score14a.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score14a.TabIndex = 206
        Me.lbl_Score14a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_14b
        '
        Me.lbl_14b.BackColor = System.Drawing.Color.White
        Me.lbl_14b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_14b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_14b.Location = New System.Drawing.Point(80, 195)
        Me.lbl_14b.Name = "lbl_14b"
        Me.lbl_14b.Size = New System.Drawing.Size(125, 20)
        Me.lbl_14b.TabIndex = 205
        Me.lbl_14b.Text = "D2"
        Me.lbl_14b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_14a
        '
        Me.lbl_14a.BackColor = System.Drawing.Color.White
        Me.lbl_14a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_14a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_14a.Location = New System.Drawing.Point(80, 176)
        Me.lbl_14a.Name = "lbl_14a"
        Me.lbl_14a.Size = New System.Drawing.Size(125, 20)
        Me.lbl_14a.TabIndex = 204
        Me.lbl_14a.Text = "C3"
        Me.lbl_14a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'flag_22b
        '
        Me.flag_22b.BackColor = System.Drawing.SystemColors.Control
        Me.flag_22b.Location = New System.Drawing.Point(448, 362)
        Me.flag_22b.Name = "flag_22b"
        Me.flag_22b.Size = New System.Drawing.Size(32, 20)
        Me.flag_22b.TabIndex = 203
        Me.flag_22b.TabStop = False
        '
        'flag_22a
        '
        Me.flag_22a.BackColor = System.Drawing.SystemColors.Control
        Me.flag_22a.Location = New System.Drawing.Point(448, 343)
        Me.flag_22a.Name = "flag_22a"
        Me.flag_22a.Size = New System.Drawing.Size(32, 20)
        Me.flag_22a.TabIndex = 202
        Me.flag_22a.TabStop = False
        '
        'lbl_Score22b
        '
        Me.lbl_Score22b.BackColor = System.Drawing.Color.White
        Me.lbl_Score22b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score22b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score22b.Location = New System.Drawing.Point(603, 362)
        Me.lbl_Score22b.Name = "lbl_Score22b"
        Me.lbl_Score22b.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score22b.TabIndex = 201
        Me.lbl_Score22b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Score22a
        '
        Me.lbl_Score22a.BackColor = System.Drawing.Color.White
        Me.lbl_Score22a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score22a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score22a.Location = New System.Drawing.Point(603, 343)
        Me.lbl_Score22a.Name = "lbl_Score22a"
        Me.lbl_Score22a.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score22a.TabIndex = 200
        Me.lbl_Score22a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_22b
        '
        Me.lbl_22b.BackColor = System.Drawing.Color.White
        Me.lbl_22b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_22b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_22b.Location = New System.Drawing.Point(479, 362)
        Me.lbl_22b.Name = "lbl_22b"
        Me.lbl_22b.Size = New System.Drawing.Size(125, 20)
        Me.lbl_22b.TabIndex = 199
        Me.lbl_22b.Text = "D2"
        Me.lbl_22b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_22a
        '
        Me.lbl_22a.BackColor = System.Drawing.Color.White
        Me.lbl_22a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_22a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_22a.Location = New System.Drawing.Point(479, 343)
        Me.lbl_22a.Name = "lbl_22a"
        Me.lbl_22a.Size = New System.Drawing.Size(125, 20)
        Me.lbl_22a.TabIndex = 198
        Me.lbl_22a.Text = "C3"
        Me.lbl_22a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'flag_20b
        '
        Me.flag_20b.BackColor = System.Drawing.SystemColors.Control
        Me.flag_20b.Location = New System.Drawing.Point(244, 423)
        Me.flag_20b.Name = "flag_20b"
        Me.flag_20b.Size = New System.Drawing.Size(32, 20)
        Me.flag_20b.TabIndex = 197
        Me.flag_20b.TabStop = False
        '
        'flag_20a
        '
        Me.flag_20a.BackColor = System.Drawing.SystemColors.Control
        Me.flag_20a.Location = New System.Drawing.Point(244, 404)
        Me.flag_20a.Name = "flag_20a"
        Me.flag_20a.Size = New System.Drawing.Size(32, 20)
        Me.flag_20a.TabIndex = 196
        Me.flag_20a.TabStop = False
        '
        'lbl_Score2ab
        '
        Me.lbl_Score2ab.BackColor = System.Drawing.Color.White
        Me.lbl_Score2ab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score2ab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score2ab.Location = New System.Drawing.Point(399, 423)
        Me.lbl_Score2ab.Name = "lbl_Score2ab"
        Me.lbl_Score2ab.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score2ab.TabIndex = 195
        Me.lbl_Score2ab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Score20a
        '
        Me.lbl_Score20a.BackColor = System.Drawing.Color.White
        Me.lbl_Score20a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score20a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score20a.Location = New System.Drawing.Point(399, 404)
        Me.lbl_Score20a.Name = "lbl_Score20a"
        Me.lbl_Score20a.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score20a.TabIndex = 194
        Me.lbl_Score20a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_20b
        '
        Me.lbl_20b.BackColor = System.Drawing.Color.White
        Me.lbl_20b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_20b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_20b.Location = New System.Drawing.Point(275, 423)
        Me.lbl_20b.Name = "lbl_20b"
        Me.lbl_20b.Size = New System.Drawing.Size(125, 20)
        Me.lbl_20b.TabIndex = 193
        Me.lbl_20b.Text = "D2"
        Me.lbl_20b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_20a
        '
        Me.lbl_20a.BackColor = System.Drawing.Color.White
        Me.lbl_20a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_20a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_20a.Location = New System.Drawing.Point(275, 404)
        Me.lbl_20a.Name = "lbl_20a"
        Me.lbl_20a.Size = New System.Drawing.Size(125, 20)
        Me.lbl_20a.TabIndex = 192
        Me.lbl_20a.Text = "C3"
        Me.lbl_20a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'flag_19b
        '
        Me.flag_19b.BackColor = System.Drawing.SystemColors.Control
        Me.flag_19b.Location = New System.Drawing.Point(244, 299)
        Me.flag_19b.Name = "flag_19b"
        Me.flag_19b.Size = New System.Drawing.Size(32, 20)
        Me.flag_19b.TabIndex = 191
        Me.flag_19b.TabStop = False
        '
        'flag_19a
        '
        Me.flag_19a.BackColor = System.Drawing.SystemColors.Control
        Me.flag_19a.Location = New System.Drawing.Point(244, 280)
        Me.flag_19a.Name = "flag_19a"
        Me.flag_19a.Size = New System.Drawing.Size(32, 20)
        Me.flag_19a.TabIndex = 190
        Me.flag_19a.TabStop = False
        '
        'lbl_Score19b
        '
        Me.lbl_Score19b.BackColor = System.Drawing.Color.White
        Me.lbl_Score19b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score19b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score19b.Location = New System.Drawing.Point(399, 299)
        Me.lbl_Score19b.Name = "lbl_Score19b"
        Me.lbl_Score19b.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score19b.TabIndex = 189
        Me.lbl_Score19b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Score19a
        '
        Me.lbl_Score19a.BackColor = System.Drawing.Color.White
        Me.lbl_Score19a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score19a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score19a.Location = New System.Drawing.Point(399, 280)
        Me.lbl_Score19a.Name = "lbl_Score19a"
        Me.lbl_Score19a.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score19a.TabIndex = 188
        Me.lbl_Score19a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_19b
        '
        Me.lbl_19b.BackColor = System.Drawing.Color.White
        Me.lbl_19b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_19b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_19b.Location = New System.Drawing.Point(275, 299)
        Me.lbl_19b.Name = "lbl_19b"
        Me.lbl_19b.Size = New System.Drawing.Size(125, 20)
        Me.lbl_19b.TabIndex = 187
        Me.lbl_19b.Text = "D2"
        Me.lbl_19b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_19a
        '
        Me.lbl_19a.BackColor = System.Drawing.Color.White
        Me.lbl_19a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_19a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_19a.Location = New System.Drawing.Point(275, 280)
        Me.lbl_19a.Name = "lbl_19a"
        Me.lbl_19a.Size = New System.Drawing.Size(125, 20)
        Me.lbl_19a.TabIndex = 186
        Me.lbl_19a.Text = "C3"
        Me.lbl_19a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'flag_18b
        '
        Me.flag_18b.BackColor = System.Drawing.SystemColors.Control
        Me.flag_18b.Location = New System.Drawing.Point(244, 185)
        Me.flag_18b.Name = "flag_18b"
        Me.flag_18b.Size = New System.Drawing.Size(32, 20)
        Me.flag_18b.TabIndex = 185
        Me.flag_18b.TabStop = False
        '
        'flag_18a
        '
        Me.flag_18a.BackColor = System.Drawing.SystemColors.Control
        Me.flag_18a.Location = New System.Drawing.Point(244, 166)
        Me.flag_18a.Name = "flag_18a"
        Me.flag_18a.Size = New System.Drawing.Size(32, 20)
        Me.flag_18a.TabIndex = 184
        Me.flag_18a.TabStop = False
        '
        'lbl_Score18b
        '
        Me.lbl_Score18b.BackColor = System.Drawing.Color.White
        Me.lbl_Score18b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score18b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score18b.Location = New System.Drawing.Point(399, 185)
        Me.lbl_Score18b.Name = "lbl_Score18b"
        Me.lbl_Score18b.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score18b.TabIndex = 183
        Me.lbl_Score18b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Score18a
        '
        Me.lbl_Score18a.BackColor = System.Drawing.Color.White
        Me.lbl_Score18a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score18a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score18a.Location = New System.Drawing.Point(399, 166)
        Me.lbl_Score18a.Name = "lbl_Score18a"
        Me.lbl_Score18a.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score18a.TabIndex = 182
        Me.lbl_Score18a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_18b
        '
        Me.lbl_18b.BackColor = System.Drawing.Color.White
        Me.lbl_18b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_18b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_18b.Location = New System.Drawing.Point(275, 185)
        Me.lbl_18b.Name = "lbl_18b"
        Me.lbl_18b.Size = New System.Drawing.Size(125, 20)
        Me.lbl_18b.TabIndex = 181
        Me.lbl_18b.Text = "D2"
        Me.lbl_18b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_18a
        '
        Me.lbl_18a.BackColor = System.Drawing.Color.White
        Me.lbl_18a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_18a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_18a.Location = New System.Drawing.Point(275, 166)
        Me.lbl_18a.Name = "lbl_18a"
        Me.lbl_18a.Size = New System.Drawing.Size(125, 20)
        Me.lbl_18a.TabIndex = 180
        Me.lbl_18a.Text = "C3"
        Me.lbl_18a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'flag_23b
        '
        Me.flag_23b.BackColor = System.Drawing.SystemColors.Control
        Me.flag_23b.Location = New System.Drawing.Point(658, 245)
        Me.flag_23b.Name = "flag_23b"
        Me.flag_23b.Size = New System.Drawing.Size(32, 20)
        Me.flag_23b.TabIndex = 179
        Me.flag_23b.TabStop = False
        '
        'flag_23a
        '
        Me.flag_23a.BackColor = System.Drawing.SystemColors.Control
        Me.flag_23a.Location = New System.Drawing.Point(658, 226)
        Me.flag_23a.Name = "flag_23a"
        Me.flag_23a.Size = New System.Drawing.Size(32, 20)
        Me.flag_23a.TabIndex = 178
        Me.flag_23a.TabStop = False
        '
        'lbl_Score23b
        '
        Me.lbl_Score23b.BackColor = System.Drawing.Color.White
        Me.lbl_Score23b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score23b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score23b.Location = New System.Drawing.Point(813, 245)
        Me.lbl_Score23b.Name = "lbl_Score23b"
        Me.lbl_Score23b.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score23b.TabIndex = 177
        Me.lbl_Score23b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Score23a
        '
        Me.lbl_Score23a.BackColor = System.Drawing.Color.White
        Me.lbl_Score23a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score23a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score23a.Location = New System.Drawing.Point(813, 226)
        Me.lbl_Score23a.Name = "lbl_Score23a"
        Me.lbl_Score23a.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score23a.TabIndex = 176
        Me.lbl_Score23a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_23b
        '
        Me.lbl_23b.BackColor = System.Drawing.Color.White
        Me.lbl_23b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_23b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_23b.Location = New System.Drawing.Point(689, 245)
        Me.lbl_23b.Name = "lbl_23b"
        Me.lbl_23b.Size = New System.Drawing.Size(125, 20)
        Me.lbl_23b.TabIndex = 175
        Me.lbl_23b.Text = "D2"
        Me.lbl_23b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_23a
        '
        Me.lbl_23a.BackColor = System.Drawing.Color.White
        Me.lbl_23a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_23a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_23a.Location = New System.Drawing.Point(689, 226)
        Me.lbl_23a.Name = "lbl_23a"
        Me.lbl_23a.Size = New System.Drawing.Size(125, 20)
        Me.lbl_23a.TabIndex = 174
        Me.lbl_23a.Text = "C3"
        Me.lbl_23a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'flag_21b
        '
        Me.flag_21b.BackColor = System.Drawing.SystemColors.Control
        Me.flag_21b.Location = New System.Drawing.Point(448, 128)
        Me.flag_21b.Name = "flag_21b"
        Me.flag_21b.Size = New System.Drawing.Size(32, 20)
        Me.flag_21b.TabIndex = 173
        Me.flag_21b.TabStop = False
        '
        'flag_21a
        '
        Me.flag_21a.BackColor = System.Drawing.SystemColors.Control
        Me.flag_21a.Location = New System.Drawing.Point(448, 109)
        Me.flag_21a.Name = "flag_21a"
        Me.flag_21a.Size = New System.Drawing.Size(32, 20)
        Me.flag_21a.TabIndex = 172
        Me.flag_21a.TabStop = False
        '
        'lbl_Score21b
        '
        Me.lbl_Score21b.BackColor = System.Drawing.Color.White
        Me.lbl_Score21b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score21b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score21b.Location = New System.Drawing.Point(603, 128)
        Me.lbl_Score21b.Name = "lbl_Score21b"
        Me.lbl_Score21b.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score21b.TabIndex = 171
        Me.lbl_Score21b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Score21a
        '
        Me.lbl_Score21a.BackColor = System.Drawing.Color.White
        Me.lbl_Score21a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score21a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score21a.Location = New System.Drawing.Point(603, 109)
        Me.lbl_Score21a.Name = "lbl_Score21a"
        Me.lbl_Score21a.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score21a.TabIndex = 170
        Me.lbl_Score21a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_21b
        '
        Me.lbl_21b.BackColor = System.Drawing.Color.White
        Me.lbl_21b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_21b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_21b.Location = New System.Drawing.Point(479, 128)
        Me.lbl_21b.Name = "lbl_21b"
        Me.lbl_21b.Size = New System.Drawing.Size(125, 20)
        Me.lbl_21b.TabIndex = 169
        Me.lbl_21b.Text = "D2"
        Me.lbl_21b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_21a
        '
        Me.lbl_21a.BackColor = System.Drawing.Color.White
        Me.lbl_21a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_21a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_21a.Location = New System.Drawing.Point(479, 109)
        Me.lbl_21a.Name = "lbl_21a"
        Me.lbl_21a.Size = New System.Drawing.Size(125, 20)
        Me.lbl_21a.TabIndex = 168
        Me.lbl_21a.Text = "C3"
        Me.lbl_21a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'flag_17b
        '
        Me.flag_17b.BackColor = System.Drawing.SystemColors.Control
        Me.flag_17b.Location = New System.Drawing.Point(244, 70)
        Me.flag_17b.Name = "flag_17b"
        Me.flag_17b.Size = New System.Drawing.Size(32, 20)
        Me.flag_17b.TabIndex = 167
        Me.flag_17b.TabStop = False
        '
        'flag_17a
        '
        Me.flag_17a.BackColor = System.Drawing.SystemColors.Control
        Me.flag_17a.Location = New System.Drawing.Point(244, 51)
        Me.flag_17a.Name = "flag_17a"
        Me.flag_17a.Size = New System.Drawing.Size(32, 20)
        Me.flag_17a.TabIndex = 166
        Me.flag_17a.TabStop = False
        '
        'lbl_Score17b
        '
        Me.lbl_Score17b.BackColor = System.Drawing.Color.White
        Me.lbl_Score17b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score17b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score17b.Location = New System.Drawing.Point(399, 70)
        Me.lbl_Score17b.Name = "lbl_Score17b"
        Me.lbl_Score17b.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score17b.TabIndex = 165
        Me.lbl_Score17b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Score17a
        '
        Me.lbl_Score17a.BackColor = System.Drawing.Color.White
        Me.lbl_Score17a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score17a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score17a.Location = New System.Drawing.Point(399, 51)
        Me.lbl_Score17a.Name = "lbl_Score17a"
        Me.lbl_Score17a.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score17a.TabIndex = 164
        Me.lbl_Score17a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_17b
        '
        Me.lbl_17b.BackColor = System.Drawing.Color.White
        Me.lbl_17b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_17b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_17b.Location = New System.Drawing.Point(275, 70)
        Me.lbl_17b.Name = "lbl_17b"
        Me.lbl_17b.Size = New System.Drawing.Size(125, 20)
        Me.lbl_17b.TabIndex = 163
        Me.lbl_17b.Text = "D2"
        Me.lbl_17b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_17a
        '
        Me.lbl_17a.BackColor = System.Drawing.Color.White
        Me.lbl_17a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_17a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_17a.Location = New System.Drawing.Point(275, 51)
        Me.lbl_17a.Name = "lbl_17a"
        Me.lbl_17a.Size = New System.Drawing.Size(125, 20)
        Me.lbl_17a.TabIndex = 162
        Me.lbl_17a.Text = "C3"
        Me.lbl_17a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'flag_13b
        '
        Me.flag_13b.BackColor = System.Drawing.SystemColors.Control
        Me.flag_13b.Location = New System.Drawing.Point(49, 80)
        Me.flag_13b.Name = "flag_13b"
        Me.flag_13b.Size = New System.Drawing.Size(32, 20)
        Me.flag_13b.TabIndex = 161
        Me.flag_13b.TabStop = False
        '
        'flag_13a
        '
        Me.flag_13a.BackColor = System.Drawing.SystemColors.Control
        Me.flag_13a.Location = New System.Drawing.Point(49, 61)
        Me.flag_13a.Name = "flag_13a"
        Me.flag_13a.Size = New System.Drawing.Size(32, 20)
        Me.flag_13a.TabIndex = 160
        Me.flag_13a.TabStop = False
        '
        'lbl_Score13b
        '
        Me.lbl_Score13b.BackColor = System.Drawing.Color.White
        Me.lbl_Score13b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score13b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score13b.Location = New System.Drawing.Point(204, 80)
        Me.lbl_Score13b.Name = "lbl_Score13b"
        Me.lbl_Score13b.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score13b.TabIndex = 159
        Me.lbl_Score13b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Score13a
        '
        Me.lbl_Score13a.BackColor = System.Drawing.Color.White
        Me.lbl_Score13a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score13a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score13a.Location = New System.Drawing.Point(204, 61)
        Me.lbl_Score13a.Name = "lbl_Score13a"
        Me.lbl_Score13a.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score13a.TabIndex = 158
        Me.lbl_Score13a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_13b
        '
        Me.lbl_13b.BackColor = System.Drawing.Color.White
        Me.lbl_13b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_13b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_13b.Location = New System.Drawing.Point(80, 80)
        Me.lbl_13b.Name = "lbl_13b"
        Me.lbl_13b.Size = New System.Drawing.Size(125, 20)
        Me.lbl_13b.TabIndex = 157
        Me.lbl_13b.Text = "D2"
        Me.lbl_13b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_13a
        '
        Me.lbl_13a.BackColor = System.Drawing.Color.White
        Me.lbl_13a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_13a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_13a.Location = New System.Drawing.Point(80, 61)
        Me.lbl_13a.Name = "lbl_13a"
        Me.lbl_13a.Size = New System.Drawing.Size(125, 20)
        Me.lbl_13a.TabIndex = 156
        Me.lbl_13a.Text = "C3"
        Me.lbl_13a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 505)
        Me.Controls.Add(Me.flag_16b)
        Me.Controls.Add(Me.flag_16a)
        Me.Controls.Add(Me.lbl_Score16b)
        Me.Controls.Add(Me.lbl_Score16a)
        Me.Controls.Add(Me.lbl_16b)
        Me.Controls.Add(Me.lbl_16a)
        Me.Controls.Add(Me.flag_15b)
        Me.Controls.Add(Me.flag_15a)
        Me.Controls.Add(Me.lbl_Score15b)
        Me.Controls.Add(Me.lbl_Score15a)
        Me.Controls.Add(Me.lbl_15b)
        Me.Controls.Add(Me.lbl_15a)
        Me.Controls.Add(Me.flag_14b)
        Me.Controls.Add(Me.flag_14a)
        Me.Controls.Add(Me.lbl_Score14b)
        Me.Controls.Add(Me.lbl_Score14a)
        Me.Controls.Add(Me.lbl_14b)
        Me.Controls.Add(Me.lbl_14a)
        Me.Controls.Add(Me.flag_22b)
        Me.Controls.Add(Me.flag_22a)
        Me.Controls.Add(Me.lbl_Score22b)
        Me.Controls.Add(Me.lbl_Score22a)
        Me.Controls.Add(Me.lbl_22b)
        Me.Controls.Add(Me.lbl_22a)
        Me.Controls.Add(Me.flag_20b)
        Me.Controls.Add(Me.flag_20a)
        Me.Controls.Add(Me.lbl_Score2ab)
        Me.Controls.Add(Me.lbl_Score20a)
        Me.Controls.Add(Me.lbl_20b)
        Me.Controls.Add(Me.lbl_20a)
        Me.Controls.Add(Me.flag_19b)
        Me.Controls.Add(Me.flag_19a)
        Me.Controls.Add(Me.lbl_Score19b)
        Me.Controls.Add(Me.lbl_Score19a)
        Me.Controls.Add(Me.lbl_19b)
        Me.Controls.Add(Me.lbl_19a)
        Me.Controls.Add(Me.flag_18b)
        Me.Controls.Add(Me.flag_18a)
        Me.Controls.Add(Me.lbl_Score18b)
        Me.Controls.Add(Me.lbl_Score18a)
        Me.Controls.Add(Me.lbl_18b)
        Me.Controls.Add(Me.lbl_18a)
        Me.Controls.Add(Me.flag_23b)
        Me.Controls.Add(Me.flag_23a)
        Me.Controls.Add(Me.lbl_Score23b)
        Me.Controls.Add(Me.lbl_Score23a)
        Me.Controls.Add(Me.lbl_23b)
        Me.Controls.Add(Me.lbl_23a)
        Me.Controls.Add(Me.flag_21b)
        Me.Controls.Add(Me.flag_21a)
        Me.Controls.Add(Me.lbl_Score21b)
        Me.Controls.Add(Me.lbl_Score21a)
        Me.Controls.Add(Me.lbl_21b)
        Me.Controls.Add(Me.lbl_21a)
        Me.Controls.Add(Me.flag_17b)
        Me.Controls.Add(Me.flag_17a)
        Me.Controls.Add(Me.lbl_Score17b)
        Me.Controls.Add(Me.lbl_Score17a)
        Me.Controls.Add(Me.lbl_17b)
        Me.Controls.Add(Me.lbl_17a)
        Me.Controls.Add(Me.flag_13b)
        Me.Controls.Add(Me.flag_13a)
        Me.Controls.Add(Me.lbl_Score13b)
        Me.Controls.Add(Me.lbl_Score13a)
        Me.Controls.Add(Me.lbl_13b)
        Me.Controls.Add(Me.lbl_13a)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.flag_16b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_16a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_15b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_15a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_14b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_14a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_22b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_22a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_20b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_20a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_19b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_19a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_18b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_18a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_23b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_23a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_21b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_21a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_17b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_17a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_13b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_13a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents flag_16b As System.Windows.Forms.PictureBox
    Friend WithEvents flag_16a As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Score16b As System.Windows.Forms.Label
    Friend WithEvents lbl_Score16a As System.Windows.Forms.Label
    Friend WithEvents lbl_16b As System.Windows.Forms.Label
    Friend WithEvents lbl_16a As System.Windows.Forms.Label
    Friend WithEvents flag_15b As System.Windows.Forms.PictureBox
    Friend WithEvents flag_15a As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Score15b As System.Windows.Forms.Label
    Friend WithEvents lbl_Score15a As System.Windows.Forms.Label
    Friend WithEvents lbl_15b As System.Windows.Forms.Label
    Friend WithEvents lbl_15a As System.Windows.Forms.Label
    Friend WithEvents flag_14b As System.Windows.Forms.PictureBox
    Friend WithEvents flag_14a As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Score14b As System.Windows.Forms.Label
    Friend WithEvents lbl_Score14a As System.Windows.Forms.Label
    Friend WithEvents lbl_14b As System.Windows.Forms.Label
    Friend WithEvents lbl_14a As System.Windows.Forms.Label
    Friend WithEvents flag_22b As System.Windows.Forms.PictureBox
    Friend WithEvents flag_22a As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Score22b As System.Windows.Forms.Label
    Friend WithEvents lbl_Score22a As System.Windows.Forms.Label
    Friend WithEvents lbl_22b As System.Windows.Forms.Label
    Friend WithEvents lbl_22a As System.Windows.Forms.Label
    Friend WithEvents flag_20b As System.Windows.Forms.PictureBox
    Friend WithEvents flag_20a As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Score2ab As System.Windows.Forms.Label
    Friend WithEvents lbl_Score20a As System.Windows.Forms.Label
    Friend WithEvents lbl_20b As System.Windows.Forms.Label
    Friend WithEvents lbl_20a As System.Windows.Forms.Label
    Friend WithEvents flag_19b As System.Windows.Forms.PictureBox
    Friend WithEvents flag_19a As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Score19b As System.Windows.Forms.Label
    Friend WithEvents lbl_Score19a As System.Windows.Forms.Label
    Friend WithEvents lbl_19b As System.Windows.Forms.Label
    Friend WithEvents lbl_19a As System.Windows.Forms.Label
    Friend WithEvents flag_18b As System.Windows.Forms.PictureBox
    Friend WithEvents flag_18a As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Score18b As System.Windows.Forms.Label
    Friend WithEvents lbl_Score18a As System.Windows.Forms.Label
    Friend WithEvents lbl_18b As System.Windows.Forms.Label
    Friend WithEvents lbl_18a As System.Windows.Forms.Label
    Friend WithEvents flag_23b As System.Windows.Forms.PictureBox
    Friend WithEvents flag_23a As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Score23b As System.Windows.Forms.Label
    Friend WithEvents lbl_Score23a As System.Windows.Forms.Label
    Friend WithEvents lbl_23b As System.Windows.Forms.Label
    Friend WithEvents lbl_23a As System.Windows.Forms.Label
    Friend WithEvents flag_21b As System.Windows.Forms.PictureBox
    Friend WithEvents flag_21a As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Score21b As System.Windows.Forms.Label
    Friend WithEvents lbl_Score21a As System.Windows.Forms.Label
    Friend WithEvents lbl_21b As System.Windows.Forms.Label
    Friend WithEvents lbl_21a As System.Windows.Forms.Label
    Friend WithEvents flag_17b As System.Windows.Forms.PictureBox
    Friend WithEvents flag_17a As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Score17b As System.Windows.Forms.Label
    Friend WithEvents lbl_Score17a As System.Windows.Forms.Label
    Friend WithEvents lbl_17b As System.Windows.Forms.Label
    Friend WithEvents lbl_17a As System.Windows.Forms.Label
    Friend WithEvents flag_13b As System.Windows.Forms.PictureBox
    Friend WithEvents flag_13a As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Score13b As System.Windows.Forms.Label
    Friend WithEvents lbl_Score13a As System.Windows.Forms.Label
    Friend WithEvents lbl_13b As System.Windows.Forms.Label
    Friend WithEvents lbl_13a As System.Windows.Forms.Label
End Class
