Partial Class frmDrawDouble
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'lbl_Name105a
        '
        Me.lbl_Name105a.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name105a.TabIndex = 1848
        Me.lbl_Name105a.Text = "Name 105a"
        '
        'flag_105a
        '
        Me.flag_105a.Location = New System.Drawing.Point(529, 2155)
        Me.flag_105a.Name = "flag_105a"
        Me.flag_105a.Size = New System.Drawing.Size(32, 20)
        Me.flag_105a.TabIndex = 1847
        Me.flag_105a.TabStop = False
        '
        'h53
        '
        Me.h53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h53.Location = New System.Drawing.Point(762, 2206)
        Me.h53.Name = "h53"
        Me.h53.Size = New System.Drawing.Size(1, 256)
        Me.h53.TabIndex = 1846
        '
        'ln106
        '
        Me.ln106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln106.Location = New System.Drawing.Point(513, 2461)
        Me.ln106.Name = "ln106"
        Me.ln106.Size = New System.Drawing.Size(250, 1)
        Me.ln106.TabIndex = 1845
        '
        'ln105
        '
        Me.ln105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln105.Location = New System.Drawing.Point(513, 2205)
        Me.ln105.Name = "ln105"
        Me.ln105.Size = New System.Drawing.Size(250, 1)
        Me.ln105.TabIndex = 1844
        '
        'sc104
        '
        Me.sc104.AutoSize = True
        Me.sc104.Location = New System.Drawing.Point(529, 1960)
        Me.sc104.Name = "sc104"
        Me.sc104.Size = New System.Drawing.Size(94, 13)
        Me.sc104.TabIndex = 1843
        Me.sc104.Text = "21-11 11-21 21-19"
        '
        'lbl_Name104b
        '
        Me.lbl_Name104b.AutoSize = True
        Me.lbl_Name104b.Location = New System.Drawing.Point(567, 1933)
        Me.lbl_Name104b.Name = "lbl_Name104b"
        Me.lbl_Name104b.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name104b.TabIndex = 1842
        Me.lbl_Name104b.Text = "Name 104b"
        '
        'flag_104b
        '
        Me.flag_104b.Location = New System.Drawing.Point(529, 1926)
        Me.flag_104b.Name = "flag_104b"
        Me.flag_104b.Size = New System.Drawing.Size(32, 20)
        Me.flag_104b.TabIndex = 1841
        Me.flag_104b.TabStop = False
        '
        'lbl_Name104a
        '
        Me.lbl_Name104a.AutoSize = True
        Me.lbl_Name104a.Location = New System.Drawing.Point(567, 1910)
        Me.lbl_Name104a.Name = "lbl_Name104a"
        Me.lbl_Name104a.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name104a.TabIndex = 1840
        Me.lbl_Name104a.Text = "Name 104a"
        '
        'flag_104a
        '
        Me.flag_104a.Location = New System.Drawing.Point(529, 1903)
        Me.flag_104a.Name = "flag_104a"
        Me.flag_104a.Size = New System.Drawing.Size(32, 20)
        Me.flag_104a.TabIndex = 1839
        Me.flag_104a.TabStop = False
        '
        'sc103
        '
        Me.sc103.AutoSize = True
        Me.sc103.Location = New System.Drawing.Point(526, 1704)
        Me.sc103.Name = "sc103"
        Me.sc103.Size = New System.Drawing.Size(94, 13)
        Me.sc103.TabIndex = 1838
        Me.sc103.Text = "21-11 11-21 21-19"
        '
        'lbl_Name103b
        '
        Me.lbl_Name103b.AutoSize = True
        Me.lbl_Name103b.Location = New System.Drawing.Point(567, 1677)
        Me.lbl_Name103b.Name = "lbl_Name103b"
        Me.lbl_Name103b.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name103b.TabIndex = 1837
        Me.lbl_Name103b.Text = "Name 103b"
        '
        'flag_103b
        '
        Me.flag_103b.Location = New System.Drawing.Point(529, 1670)
        Me.flag_103b.Name = "flag_103b"
        Me.flag_103b.Size = New System.Drawing.Size(32, 20)
        Me.flag_103b.TabIndex = 1836
        Me.flag_103b.TabStop = False
        '
        'lbl_Name103a
        '
        Me.lbl_Name103a.AutoSize = True
        Me.lbl_Name103a.Location = New System.Drawing.Point(567, 1654)
        Me.lbl_Name103a.Name = "lbl_Name103a"
        Me.lbl_Name103a.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name103a.TabIndex = 1835
        Me.lbl_Name103a.Text = "Name 103a"
        '
        'flag_103a
        '
        Me.flag_103a.Location = New System.Drawing.Point(529, 1647)
        Me.flag_103a.Name = "flag_103a"
        Me.flag_103a.Size = New System.Drawing.Size(32, 20)
        Me.flag_103a.TabIndex = 1834
        Me.flag_103a.TabStop = False
        '
        'h52
        '
        Me.h52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h52.Location = New System.Drawing.Point(762, 1698)
        Me.h52.Name = "h52"
        Me.h52.Size = New System.Drawing.Size(1, 256)
        Me.h52.TabIndex = 1833
        '
        'ln104
        '
        Me.ln104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln104.Location = New System.Drawing.Point(513, 1953)
        Me.ln104.Name = "ln104"
        Me.ln104.Size = New System.Drawing.Size(250, 1)
        Me.ln104.TabIndex = 1832
        '
        'ln103
        '
        Me.ln103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln103.Location = New System.Drawing.Point(513, 1697)
        Me.ln103.Name = "ln103"
        Me.ln103.Size = New System.Drawing.Size(250, 1)
        Me.ln103.TabIndex = 1831
        '
        'sc102
        '
        Me.sc102.AutoSize = True
        Me.sc102.Location = New System.Drawing.Point(529, 1456)
        Me.sc102.Name = "sc102"
        Me.sc102.Size = New System.Drawing.Size(94, 13)
        Me.sc102.TabIndex = 1830
        Me.sc102.Text = "21-11 11-21 21-19"
        '
        'lbl_Name102b
        '
        Me.lbl_Name102b.AutoSize = True
        Me.lbl_Name102b.Location = New System.Drawing.Point(567, 1429)
        Me.lbl_Name102b.Name = "lbl_Name102b"
        Me.lbl_Name102b.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name102b.TabIndex = 1829
        Me.lbl_Name102b.Text = "Name 102b"
        '
        'flag_102b
        '
        Me.flag_102b.Location = New System.Drawing.Point(529, 1422)
        Me.flag_102b.Name = "flag_102b"
        Me.flag_102b.Size = New System.Drawing.Size(32, 20)
        Me.flag_102b.TabIndex = 1828
        Me.flag_102b.TabStop = False
        '
        'lbl_Name102a
        '
        Me.lbl_Name102a.AutoSize = True
        Me.lbl_Name102a.Location = New System.Drawing.Point(567, 1406)
        Me.lbl_Name102a.Name = "lbl_Name102a"
        Me.lbl_Name102a.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name102a.TabIndex = 1827
        Me.lbl_Name102a.Text = "Name 102a"
        '
        'flag_102a
        '
        Me.flag_102a.Location = New System.Drawing.Point(529, 1399)
        Me.flag_102a.Name = "flag_102a"
        Me.flag_102a.Size = New System.Drawing.Size(32, 20)
        Me.flag_102a.TabIndex = 1826
        Me.flag_102a.TabStop = False
        '
        'sc101
        '
        Me.sc101.AutoSize = True
        Me.sc101.Location = New System.Drawing.Point(526, 1200)
        Me.sc101.Name = "sc101"
        Me.sc101.Size = New System.Drawing.Size(94, 13)
        Me.sc101.TabIndex = 1825
        Me.sc101.Text = "21-11 11-21 21-19"
        '
        'lbl_Name101b
        '
        Me.lbl_Name101b.AutoSize = True
        Me.lbl_Name101b.Location = New System.Drawing.Point(567, 1173)
        Me.lbl_Name101b.Name = "lbl_Name101b"
        Me.lbl_Name101b.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name101b.TabIndex = 1824
        Me.lbl_Name101b.Text = "Name 101b"
        '
        'flag_101b
        '
        Me.flag_101b.Location = New System.Drawing.Point(529, 1166)
        Me.flag_101b.Name = "flag_101b"
        Me.flag_101b.Size = New System.Drawing.Size(32, 20)
        Me.flag_101b.TabIndex = 1823
        Me.flag_101b.TabStop = False
        '
        'lbl_Name101a
        '
        Me.lbl_Name101a.AutoSize = True
        Me.lbl_Name101a.Location = New System.Drawing.Point(567, 1150)
        Me.lbl_Name101a.Name = "lbl_Name101a"
        Me.lbl_Name101a.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name101a.TabIndex = 1822
        Me.lbl_Name101a.Text = "Name 101a"
        '
        'flag_101a
        '
        Me.flag_101a.Location = New System.Drawing.Point(529, 1143)
        Me.flag_101a.Name = "flag_101a"
        Me.flag_101a.Size = New System.Drawing.Size(32, 20)
        Me.flag_101a.TabIndex = 1821
        Me.flag_101a.TabStop = False
        '
        'h51
        '
        Me.h51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h51.Location = New System.Drawing.Point(762, 1194)
        Me.h51.Name = "h51"
        Me.h51.Size = New System.Drawing.Size(1, 256)
        Me.h51.TabIndex = 1820
        '
        'ln102
        '
        Me.ln102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln102.Location = New System.Drawing.Point(513, 1449)
        Me.ln102.Name = "ln102"
        Me.ln102.Size = New System.Drawing.Size(250, 1)
        Me.ln102.TabIndex = 1819
        '
        'ln101
        '
        Me.ln101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln101.Location = New System.Drawing.Point(513, 1193)
        Me.ln101.Name = "ln101"
        Me.ln101.Size = New System.Drawing.Size(250, 1)
        Me.ln101.TabIndex = 1818
        '
        'sc100
        '
        Me.sc100.AutoSize = True
        Me.sc100.Location = New System.Drawing.Point(529, 950)
        Me.sc100.Name = "sc100"
        Me.sc100.Size = New System.Drawing.Size(94, 13)
        Me.sc100.TabIndex = 1817
        Me.sc100.Text = "21-11 11-21 21-19"
        '
        'lbl_Name100b
        '
        Me.lbl_Name100b.AutoSize = True
        Me.lbl_Name100b.Location = New System.Drawing.Point(567, 923)
        Me.lbl_Name100b.Name = "lbl_Name100b"
        Me.lbl_Name100b.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name100b.TabIndex = 1816
        Me.lbl_Name100b.Text = "Name 100b"
        '
        'flag_100b
        '
        Me.flag_100b.Location = New System.Drawing.Point(529, 916)
        Me.flag_100b.Name = "flag_100b"
        Me.flag_100b.Size = New System.Drawing.Size(32, 20)
        Me.flag_100b.TabIndex = 1815
        Me.flag_100b.TabStop = False
        '
        'lbl_Name100a
        '
        Me.lbl_Name100a.AutoSize = True
        Me.lbl_Name100a.Location = New System.Drawing.Point(567, 900)
        Me.lbl_Name100a.Name = "lbl_Name100a"
        Me.lbl_Name100a.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name100a.TabIndex = 1814
        Me.lbl_Name100a.Text = "Name 100a"
        '
        'flag_100a
        '
        Me.flag_100a.Location = New System.Drawing.Point(529, 893)
        Me.flag_100a.Name = "flag_100a"
        Me.flag_100a.Size = New System.Drawing.Size(32, 20)
        Me.flag_100a.TabIndex = 1813
        Me.flag_100a.TabStop = False
        '
        'sc99
        '
        Me.sc99.AutoSize = True
        Me.sc99.Location = New System.Drawing.Point(526, 694)
        Me.sc99.Name = "sc99"
        Me.sc99.Size = New System.Drawing.Size(94, 13)
        Me.sc99.TabIndex = 1812
        Me.sc99.Text = "21-11 11-21 21-19"
        '
        'lbl_Name99b
        '
        Me.lbl_Name99b.AutoSize = True
        Me.lbl_Name99b.Location = New System.Drawing.Point(567, 667)
        Me.lbl_Name99b.Name = "lbl_Name99b"
        Me.lbl_Name99b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name99b.TabIndex = 1811
        Me.lbl_Name99b.Text = "Name 99b"
        '
        'flag_99b
        '
        Me.flag_99b.Location = New System.Drawing.Point(529, 660)
        Me.flag_99b.Name = "flag_99b"
        Me.flag_99b.Size = New System.Drawing.Size(32, 20)
        Me.flag_99b.TabIndex = 1810
        Me.flag_99b.TabStop = False
        '
        'lbl_Name99a
        '
        Me.lbl_Name99a.AutoSize = True
        Me.lbl_Name99a.Location = New System.Drawing.Point(567, 644)
        Me.lbl_Name99a.Name = "lbl_Name99a"
        Me.lbl_Name99a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name99a.TabIndex = 1809
        Me.lbl_Name99a.Text = "Name 99a"
        '
        'flag_99a
        '
        Me.flag_99a.Location = New System.Drawing.Point(529, 637)
        Me.flag_99a.Name = "flag_99a"
        Me.flag_99a.Size = New System.Drawing.Size(32, 20)
        Me.flag_99a.TabIndex = 1808
        Me.flag_99a.TabStop = False
        '
        'h50
        '
        Me.h50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h50.Location = New System.Drawing.Point(762, 688)
        Me.h50.Name = "h50"
        Me.h50.Size = New System.Drawing.Size(1, 256)
        Me.h50.TabIndex = 1807
        '
        'ln100
        '
        Me.ln100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln100.Location = New System.Drawing.Point(513, 943)
        Me.ln100.Name = "ln100"
        Me.ln100.Size = New System.Drawing.Size(250, 1)
        Me.ln100.TabIndex = 1806
        '
        'ln99
        '
        Me.ln99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln99.Location = New System.Drawing.Point(513, 687)
        Me.ln99.Name = "ln99"
        Me.ln99.Size = New System.Drawing.Size(250, 1)
        Me.ln99.TabIndex = 1805
        '
        'sc98
        '
        Me.sc98.AutoSize = True
        Me.sc98.Location = New System.Drawing.Point(529, 440)
        Me.sc98.Name = "sc98"
        Me.sc98.Size = New System.Drawing.Size(94, 13)
        Me.sc98.TabIndex = 1778
        Me.sc98.Text = "21-11 11-21 21-19"
        '
        'lbl_Name98b
        '
        Me.lbl_Name98b.AutoSize = True
        Me.lbl_Name98b.Location = New System.Drawing.Point(567, 413)
        Me.lbl_Name98b.Name = "lbl_Name98b"
        Me.lbl_Name98b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name98b.TabIndex = 1777
        Me.lbl_Name98b.Text = "Name 98b"
        '
        'flag_98b
        '
        Me.flag_98b.Location = New System.Drawing.Point(529, 406)
        Me.flag_98b.Name = "flag_98b"
        Me.flag_98b.Size = New System.Drawing.Size(32, 20)
        Me.flag_98b.TabIndex = 1776
        Me.flag_98b.TabStop = False
        '
        'lbl_Name98a
        '
        Me.lbl_Name98a.AutoSize = True
        Me.lbl_Name98a.Location = New System.Drawing.Point(567, 390)
        Me.lbl_Name98a.Name = "lbl_Name98a"
        Me.lbl_Name98a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name98a.TabIndex = 1775
        Me.lbl_Name98a.Text = "Name 98a"
        '
        'flag_98a
        '
        Me.flag_98a.Location = New System.Drawing.Point(529, 383)
        Me.flag_98a.Name = "flag_98a"
        Me.flag_98a.Size = New System.Drawing.Size(32, 20)
        Me.flag_98a.TabIndex = 1774
        Me.flag_98a.TabStop = False
        '
        'sc97
        '
        Me.sc97.AutoSize = True
        Me.sc97.Location = New System.Drawing.Point(526, 184)
        Me.sc97.Name = "sc97"
        Me.sc97.Size = New System.Drawing.Size(94, 13)
        Me.sc97.TabIndex = 1773
        Me.sc97.Text = "21-11 11-21 21-19"
        '
        'lbl_Name97b
        '
        Me.lbl_Name97b.AutoSize = True
        Me.lbl_Name97b.Location = New System.Drawing.Point(567, 157)
        Me.lbl_Name97b.Name = "lbl_Name97b"
        Me.lbl_Name97b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name97b.TabIndex = 1772
        Me.lbl_Name97b.Text = "Name 97b"
        '
        'flag_97b
        '
        Me.flag_97b.Location = New System.Drawing.Point(529, 150)
        Me.flag_97b.Name = "flag_97b"
        Me.flag_97b.Size = New System.Drawing.Size(32, 20)
        Me.flag_97b.TabIndex = 1771
        Me.flag_97b.TabStop = False
        '
        'lbl_Name97a
        '
        Me.lbl_Name97a.AutoSize = True
        Me.lbl_Name97a.Location = New System.Drawing.Point(567, 134)
        Me.lbl_Name97a.Name = "lbl_Name97a"
        Me.lbl_Name97a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name97a.TabIndex = 1770
        Me.lbl_Name97a.Text = "Name 97a"
        '
        'flag_97a
        '
        Me.flag_97a.Location = New System.Drawing.Point(529, 127)
        Me.flag_97a.Name = "flag_97a"
        Me.flag_97a.Size = New System.Drawing.Size(32, 20)
        Me.flag_97a.TabIndex = 1769
        Me.flag_97a.TabStop = False
        '
        'h49
        '
        Me.h49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h49.Location = New System.Drawing.Point(762, 178)
        Me.h49.Name = "h49"
        Me.h49.Size = New System.Drawing.Size(1, 256)
        Me.h49.TabIndex = 1768
        '
        'ln98
        '
        Me.ln98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln98.Location = New System.Drawing.Point(513, 433)
        Me.ln98.Name = "ln98"
        Me.ln98.Size = New System.Drawing.Size(250, 1)
        Me.ln98.TabIndex = 1767
        '
        'ln97
        '
        Me.ln97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln97.Location = New System.Drawing.Point(513, 177)
        Me.ln97.Name = "ln97"
        Me.ln97.Size = New System.Drawing.Size(250, 1)
        Me.ln97.TabIndex = 1766
        '
        'lbl_space
        '
        Me.lbl_space.Location = New System.Drawing.Point(12, 4084)
        Me.lbl_space.Name = "lbl_space"
        Me.lbl_space.Size = New System.Drawing.Size(50, 50)
        Me.lbl_space.TabIndex = 1726
        '
        'h48
        '
        Me.h48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h48.Location = New System.Drawing.Point(512, 3917)
        Me.h48.Name = "h48"
        Me.h48.Size = New System.Drawing.Size(1, 127)
        Me.h48.TabIndex = 1725
        '
        'sc96
        '
        Me.sc96.AutoSize = True
        Me.sc96.Location = New System.Drawing.Point(279, 4051)
        Me.sc96.Name = "sc96"
        Me.sc96.Size = New System.Drawing.Size(94, 13)
        Me.sc96.TabIndex = 1724
        Me.sc96.Text = "21-11 11-21 21-19"
        '
        'lbl_Name96b
        '
        Me.lbl_Name96b.AutoSize = True
        Me.lbl_Name96b.Location = New System.Drawing.Point(317, 4024)
        Me.lbl_Name96b.Name = "lbl_Name96b"
        Me.lbl_Name96b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name96b.TabIndex = 1723
        Me.lbl_Name96b.Text = "Name 96b"
        '
        'flag_96b
        '
        Me.flag_96b.Location = New System.Drawing.Point(279, 4017)
        Me.flag_96b.Name = "flag_96b"
        Me.flag_96b.Size = New System.Drawing.Size(32, 20)
        Me.flag_96b.TabIndex = 1722
        Me.flag_96b.TabStop = False
        '
        'lbl_Name96a
        '
        Me.lbl_Name96a.AutoSize = True
        Me.lbl_Name96a.Location = New System.Drawing.Point(317, 4001)
        Me.lbl_Name96a.Name = "lbl_Name96a"
        Me.lbl_Name96a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name96a.TabIndex = 1721
        Me.lbl_Name96a.Text = "Name 96a"
        '
        'flag_96a
        '
        Me.flag_96a.Location = New System.Drawing.Point(279, 3994)
        Me.flag_96a.Name = "flag_96a"
        Me.flag_96a.Size = New System.Drawing.Size(32, 20)
        Me.flag_96a.TabIndex = 1720
        Me.flag_96a.TabStop = False
        '
        'sc95
        '
        Me.sc95.AutoSize = True
        Me.sc95.Location = New System.Drawing.Point(276, 3924)
        Me.sc95.Name = "sc95"
        Me.sc95.Size = New System.Drawing.Size(94, 13)
        Me.sc95.TabIndex = 1719
        Me.sc95.Text = "21-11 11-21 21-19"
        '
        'lbl_Name95b
        '
        Me.lbl_Name95b.AutoSize = True
        Me.lbl_Name95b.Location = New System.Drawing.Point(317, 3897)
        Me.lbl_Name95b.Name = "lbl_Name95b"
        Me.lbl_Name95b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name95b.TabIndex = 1718
        Me.lbl_Name95b.Text = "Name 95b"
        '
        'flag_95b
        '
        Me.flag_95b.Location = New System.Drawing.Point(279, 3890)
        Me.flag_95b.Name = "flag_95b"
        Me.flag_95b.Size = New System.Drawing.Size(32, 20)
        Me.flag_95b.TabIndex = 1717
        Me.flag_95b.TabStop = False
        '
        'lbl_Name95a
        '
        Me.lbl_Name95a.AutoSize = True
        Me.lbl_Name95a.Location = New System.Drawing.Point(317, 3874)
        Me.lbl_Name95a.Name = "lbl_Name95a"
        Me.lbl_Name95a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name95a.TabIndex = 1716
        Me.lbl_Name95a.Text = "Name 95a"
        '
        'flag_95a
        '
        Me.flag_95a.Location = New System.Drawing.Point(279, 3867)
        Me.flag_95a.Name = "flag_95a"
        Me.flag_95a.Size = New System.Drawing.Size(32, 20)
        Me.flag_95a.TabIndex = 1715
        Me.flag_95a.TabStop = False
        '
        'lbl_Name64b
        '
        Me.lbl_Name64b.AutoSize = True
        Me.lbl_Name64b.Location = New System.Drawing.Point(69, 4058)
        Me.lbl_Name64b.Name = "lbl_Name64b"
        Me.lbl_Name64b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name64b.TabIndex = 1714
        Me.lbl_Name64b.Text = "Name 64b"
        '
        'flag_64b
        '
        Me.flag_64b.Location = New System.Drawing.Point(31, 4051)
        Me.flag_64b.Name = "flag_64b"
        Me.flag_64b.Size = New System.Drawing.Size(32, 20)
        Me.flag_64b.TabIndex = 1713
        Me.flag_64b.TabStop = False
        '
        'lbl_Name64a
        '
        Me.lbl_Name64a.AutoSize = True
        Me.lbl_Name64a.Location = New System.Drawing.Point(69, 4035)
        Me.lbl_Name64a.Name = "lbl_Name64a"
        Me.lbl_Name64a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name64a.TabIndex = 1712
        Me.lbl_Name64a.Text = "Name 64a"
        '
        'flag_64a
        '
        Me.flag_64a.Location = New System.Drawing.Point(31, 4028)
        Me.flag_64a.Name = "flag_64a"
        Me.flag_64a.Size = New System.Drawing.Size(32, 20)
        Me.flag_64a.TabIndex = 1711
        Me.flag_64a.TabStop = False
        '
        'lbl_No64
        '
        Me.lbl_No64.AutoSize = True
        Me.lbl_No64.Location = New System.Drawing.Point(12, 4042)
        Me.lbl_No64.Name = "lbl_No64"
        Me.lbl_No64.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No64.TabIndex = 1710
        Me.lbl_No64.Text = "64"
        '
        'ln64
        '
        Me.ln64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln64.Location = New System.Drawing.Point(12, 4075)
        Me.ln64.Name = "ln64"
        Me.ln64.Size = New System.Drawing.Size(250, 1)
        Me.ln64.TabIndex = 1709
        '
        'lbl_Name63b
        '
        Me.lbl_Name63b.AutoSize = True
        Me.lbl_Name63b.Location = New System.Drawing.Point(69, 3994)
        Me.lbl_Name63b.Name = "lbl_Name63b"
        Me.lbl_Name63b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name63b.TabIndex = 1708
        Me.lbl_Name63b.Text = "Name 63b"
        '
        'flag_63b
        '
        Me.flag_63b.Location = New System.Drawing.Point(31, 3987)
        Me.flag_63b.Name = "flag_63b"
        Me.flag_63b.Size = New System.Drawing.Size(32, 20)
        Me.flag_63b.TabIndex = 1707
        Me.flag_63b.TabStop = False
        '
        'ln96
        '
        Me.ln96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln96.Location = New System.Drawing.Point(263, 4044)
        Me.ln96.Name = "ln96"
        Me.ln96.Size = New System.Drawing.Size(250, 1)
        Me.ln96.TabIndex = 1706
        '
        'h32
        '
        Me.h32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h32.Location = New System.Drawing.Point(262, 4011)
        Me.h32.Name = "h32"
        Me.h32.Size = New System.Drawing.Size(1, 65)
        Me.h32.TabIndex = 1705
        '
        'lbl_Name63a
        '
        Me.lbl_Name63a.AutoSize = True
        Me.lbl_Name63a.Location = New System.Drawing.Point(69, 3971)
        Me.lbl_Name63a.Name = "lbl_Name63a"
        Me.lbl_Name63a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name63a.TabIndex = 1704
        Me.lbl_Name63a.Text = "Name 63a"
        '
        'flag_63a
        '
        Me.flag_63a.Location = New System.Drawing.Point(31, 3964)
        Me.flag_63a.Name = "flag_63a"
        Me.flag_63a.Size = New System.Drawing.Size(32, 20)
        Me.flag_63a.TabIndex = 1703
        Me.flag_63a.TabStop = False
        '
        'lbl_No63
        '
        Me.lbl_No63.AutoSize = True
        Me.lbl_No63.Location = New System.Drawing.Point(12, 3978)
        Me.lbl_No63.Name = "lbl_No63"
        Me.lbl_No63.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No63.TabIndex = 1702
        Me.lbl_No63.Text = "63"
        '
        'ln63
        '
        Me.ln63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln63.Location = New System.Drawing.Point(12, 4011)
        Me.ln63.Name = "ln63"
        Me.ln63.Size = New System.Drawing.Size(250, 1)
        Me.ln63.TabIndex = 1701
        '
        'lbl_Name62b
        '
        Me.lbl_Name62b.AutoSize = True
        Me.lbl_Name62b.Location = New System.Drawing.Point(69, 3931)
        Me.lbl_Name62b.Name = "lbl_Name62b"
        Me.lbl_Name62b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name62b.TabIndex = 1700
        Me.lbl_Name62b.Text = "Name 62b"
        '
        'flag_62b
        '
        Me.flag_62b.Location = New System.Drawing.Point(31, 3924)
        Me.flag_62b.Name = "flag_62b"
        Me.flag_62b.Size = New System.Drawing.Size(32, 20)
        Me.flag_62b.TabIndex = 1699
        Me.flag_62b.TabStop = False
        '
        'lbl_Name62a
        '
        Me.lbl_Name62a.AutoSize = True
        Me.lbl_Name62a.Location = New System.Drawing.Point(69, 3908)
        Me.lbl_Name62a.Name = "lbl_Name62a"
        Me.lbl_Name62a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name62a.TabIndex = 1698
        Me.lbl_Name62a.Text = "Name 62a"
        '
        'flag_62a
        '
        Me.flag_62a.Location = New System.Drawing.Point(31, 3901)
        Me.flag_62a.Name = "flag_62a"
        Me.flag_62a.Size = New System.Drawing.Size(32, 20)
        Me.flag_62a.TabIndex = 1697
        Me.flag_62a.TabStop = False
        '
        'lbl_No62
        '
        Me.lbl_No62.AutoSize = True
        Me.lbl_No62.Location = New System.Drawing.Point(12, 3915)
        Me.lbl_No62.Name = "lbl_No62"
        Me.lbl_No62.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No62.TabIndex = 1696
        Me.lbl_No62.Text = "62"
        '
        'ln62
        '
        Me.ln62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln62.Location = New System.Drawing.Point(12, 3948)
        Me.ln62.Name = "ln62"
        Me.ln62.Size = New System.Drawing.Size(250, 1)
        Me.ln62.TabIndex = 1695
        '
        'lbl_Name61b
        '
        Me.lbl_Name61b.AutoSize = True
        Me.lbl_Name61b.Location = New System.Drawing.Point(69, 3867)
        Me.lbl_Name61b.Name = "lbl_Name61b"
        Me.lbl_Name61b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name61b.TabIndex = 1694
        Me.lbl_Name61b.Text = "Name 61b"
        '
        'flag_61b
        '
        Me.flag_61b.Location = New System.Drawing.Point(31, 3860)
        Me.flag_61b.Name = "flag_61b"
        Me.flag_61b.Size = New System.Drawing.Size(32, 20)
        Me.flag_61b.TabIndex = 1693
        Me.flag_61b.TabStop = False
        '
        'ln95
        '
        Me.ln95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln95.Location = New System.Drawing.Point(263, 3917)
        Me.ln95.Name = "ln95"
        Me.ln95.Size = New System.Drawing.Size(250, 1)
        Me.ln95.TabIndex = 1692
        '
        'h31
        '
        Me.h31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h31.Location = New System.Drawing.Point(262, 3884)
        Me.h31.Name = "h31"
        Me.h31.Size = New System.Drawing.Size(1, 65)
        Me.h31.TabIndex = 1691
        '
        'lbl_Name61a
        '
        Me.lbl_Name61a.AutoSize = True
        Me.lbl_Name61a.Location = New System.Drawing.Point(69, 3844)
        Me.lbl_Name61a.Name = "lbl_Name61a"
        Me.lbl_Name61a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name61a.TabIndex = 1690
        Me.lbl_Name61a.Text = "Name 61a"
        '
        'flag_61a
        '
        Me.flag_61a.Location = New System.Drawing.Point(31, 3837)
        Me.flag_61a.Name = "flag_61a"
        Me.flag_61a.Size = New System.Drawing.Size(32, 20)
        Me.flag_61a.TabIndex = 1689
        Me.flag_61a.TabStop = False
        '
        'lbl_No61
        '
        Me.lbl_No61.AutoSize = True
        Me.lbl_No61.Location = New System.Drawing.Point(12, 3851)
        Me.lbl_No61.Name = "lbl_No61"
        Me.lbl_No61.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No61.TabIndex = 1688
        Me.lbl_No61.Text = "61"
        '
        'ln61
        '
        Me.ln61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln61.Location = New System.Drawing.Point(12, 3884)
        Me.ln61.Name = "ln61"
        Me.ln61.Size = New System.Drawing.Size(250, 1)
        Me.ln61.TabIndex = 1687
        '
        'h47
        '
        Me.h47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h47.Location = New System.Drawing.Point(512, 3662)
        Me.h47.Name = "h47"
        Me.h47.Size = New System.Drawing.Size(1, 127)
        Me.h47.TabIndex = 1608
        '
        'sc94
        '
        Me.sc94.AutoSize = True
        Me.sc94.Location = New System.Drawing.Point(279, 3796)
        Me.sc94.Name = "sc94"
        Me.sc94.Size = New System.Drawing.Size(94, 13)
        Me.sc94.TabIndex = 1607
        Me.sc94.Text = "21-11 11-21 21-19"
        '
        'lbl_Name94b
        '
        Me.lbl_Name94b.AutoSize = True
        Me.lbl_Name94b.Location = New System.Drawing.Point(317, 3769)
        Me.lbl_Name94b.Name = "lbl_Name94b"
        Me.lbl_Name94b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name94b.TabIndex = 1606
        Me.lbl_Name94b.Text = "Name 94b"
        '
        'flag_94b
        '
        Me.flag_94b.Location = New System.Drawing.Point(279, 3762)
        Me.flag_94b.Name = "flag_94b"
        Me.flag_94b.Size = New System.Drawing.Size(32, 20)
        Me.flag_94b.TabIndex = 1605
        Me.flag_94b.TabStop = False
        '
        'lbl_Name94a
        '
        Me.lbl_Name94a.AutoSize = True
        Me.lbl_Name94a.Location = New System.Drawing.Point(317, 3746)
        Me.lbl_Name94a.Name = "lbl_Name94a"
        Me.lbl_Name94a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name94a.TabIndex = 1604
        Me.lbl_Name94a.Text = "Name 94a"
        '
        'flag_94a
        '
        Me.flag_94a.Location = New System.Drawing.Point(279, 3739)
        Me.flag_94a.Name = "flag_94a"
        Me.flag_94a.Size = New System.Drawing.Size(32, 20)
        Me.flag_94a.TabIndex = 1603
        Me.flag_94a.TabStop = False
        '
        'sc93
        '
        Me.sc93.AutoSize = True
        Me.sc93.Location = New System.Drawing.Point(276, 3669)
        Me.sc93.Name = "sc93"
        Me.sc93.Size = New System.Drawing.Size(94, 13)
        Me.sc93.TabIndex = 1602
        Me.sc93.Text = "21-11 11-21 21-19"
        '
        'lbl_Name93b
        '
        Me.lbl_Name93b.AutoSize = True
        Me.lbl_Name93b.Location = New System.Drawing.Point(317, 3642)
        Me.lbl_Name93b.Name = "lbl_Name93b"
        Me.lbl_Name93b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name93b.TabIndex = 1601
        Me.lbl_Name93b.Text = "Name 93b"
        '
        'flag_93b
        '
        Me.flag_93b.Location = New System.Drawing.Point(279, 3635)
        Me.flag_93b.Name = "flag_93b"
        Me.flag_93b.Size = New System.Drawing.Size(32, 20)
        Me.flag_93b.TabIndex = 1600
        Me.flag_93b.TabStop = False
        '
        'lbl_Name93a
        '
        Me.lbl_Name93a.AutoSize = True
        Me.lbl_Name93a.Location = New System.Drawing.Point(317, 3619)
        Me.lbl_Name93a.Name = "lbl_Name93a"
        Me.lbl_Name93a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name93a.TabIndex = 1599
        Me.lbl_Name93a.Text = "Name 93a"
        '
        'flag_93a
        '
        Me.flag_93a.Location = New System.Drawing.Point(279, 3612)
        Me.flag_93a.Name = "flag_93a"
        Me.flag_93a.Size = New System.Drawing.Size(32, 20)
        Me.flag_93a.TabIndex = 1598
        Me.flag_93a.TabStop = False
        '
        'lbl_Name60b
        '
        Me.lbl_Name60b.AutoSize = True
        Me.lbl_Name60b.Location = New System.Drawing.Point(69, 3803)
        Me.lbl_Name60b.Name = "lbl_Name60b"
        Me.lbl_Name60b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name60b.TabIndex = 1597
        Me.lbl_Name60b.Text = "Name 60b"
        '
        'flag_60b
        '
        Me.flag_60b.Location = New System.Drawing.Point(31, 3796)
        Me.flag_60b.Name = "flag_60b"
        Me.flag_60b.Size = New System.Drawing.Size(32, 20)
        Me.flag_60b.TabIndex = 1596
        Me.flag_60b.TabStop = False
        '
        'lbl_Name60a
        '
        Me.lbl_Name60a.AutoSize = True
        Me.lbl_Name60a.Location = New System.Drawing.Point(69, 3780)
        Me.lbl_Name60a.Name = "lbl_Name60a"
        Me.lbl_Name60a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name60a.TabIndex = 1595
        Me.lbl_Name60a.Text = "Name 60a"
        '
        'flag_60a
        '
        Me.flag_60a.Location = New System.Drawing.Point(31, 3773)
        Me.flag_60a.Name = "flag_60a"
        Me.flag_60a.Size = New System.Drawing.Size(32, 20)
        Me.flag_60a.TabIndex = 1594
        Me.flag_60a.TabStop = False
        '
        'lbl_No60
        '
        Me.lbl_No60.AutoSize = True
        Me.lbl_No60.Location = New System.Drawing.Point(12, 3787)
        Me.lbl_No60.Name = "lbl_No60"
        Me.lbl_No60.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No60.TabIndex = 1593
        Me.lbl_No60.Text = "60"
        '
        'ln60
        '
        Me.ln60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln60.Location = New System.Drawing.Point(12, 3820)
        Me.ln60.Name = "ln60"
        Me.ln60.Size = New System.Drawing.Size(250, 1)
        Me.ln60.TabIndex = 1592
        '
        'lbl_Name59b
        '
        Me.lbl_Name59b.AutoSize = True
        Me.lbl_Name59b.Location = New System.Drawing.Point(69, 3739)
        Me.lbl_Name59b.Name = "lbl_Name59b"
        Me.lbl_Name59b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name59b.TabIndex = 1591
        Me.lbl_Name59b.Text = "Name 59b"
        '
        'flag_59b
        '
        Me.flag_59b.Location = New System.Drawing.Point(31, 3732)
        Me.flag_59b.Name = "flag_59b"
        Me.flag_59b.Size = New System.Drawing.Size(32, 20)
        Me.flag_59b.TabIndex = 1590
        Me.flag_59b.TabStop = False
        '
        'ln94
        '
        Me.ln94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln94.Location = New System.Drawing.Point(263, 3789)
        Me.ln94.Name = "ln94"
        Me.ln94.Size = New System.Drawing.Size(250, 1)
        Me.ln94.TabIndex = 1589
        '
        'h30
        '
        Me.h30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h30.Location = New System.Drawing.Point(262, 3756)
        Me.h30.Name = "h30"
        Me.h30.Size = New System.Drawing.Size(1, 65)
        Me.h30.TabIndex = 1588
        '
        'lbl_Name59a
        '
        Me.lbl_Name59a.AutoSize = True
        Me.lbl_Name59a.Location = New System.Drawing.Point(69, 3716)
        Me.lbl_Name59a.Name = "lbl_Name59a"
        Me.lbl_Name59a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name59a.TabIndex = 1587
        Me.lbl_Name59a.Text = "Name 59a"
        '
        'flag_59a
        '
        Me.flag_59a.Location = New System.Drawing.Point(31, 3709)
        Me.flag_59a.Name = "flag_59a"
        Me.flag_59a.Size = New System.Drawing.Size(32, 20)
        Me.flag_59a.TabIndex = 1586
        Me.flag_59a.TabStop = False
        '
        'lbl_No59
        '
        Me.lbl_No59.AutoSize = True
        Me.lbl_No59.Location = New System.Drawing.Point(12, 3723)
        Me.lbl_No59.Name = "lbl_No59"
        Me.lbl_No59.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No59.TabIndex = 1585
        Me.lbl_No59.Text = "59"
        '
        'ln59
        '
        Me.ln59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln59.Location = New System.Drawing.Point(12, 3756)
        Me.ln59.Name = "ln59"
        Me.ln59.Size = New System.Drawing.Size(250, 1)
        Me.ln59.TabIndex = 1584
        '
        'lbl_Name58b
        '
        Me.lbl_Name58b.AutoSize = True
        Me.lbl_Name58b.Location = New System.Drawing.Point(69, 3676)
        Me.lbl_Name58b.Name = "lbl_Name58b"
        Me.lbl_Name58b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name58b.TabIndex = 1583
        Me.lbl_Name58b.Text = "Name 58b"
        '
        'flag_58b
        '
        Me.flag_58b.Location = New System.Drawing.Point(31, 3669)
        Me.flag_58b.Name = "flag_58b"
        Me.flag_58b.Size = New System.Drawing.Size(32, 20)
        Me.flag_58b.TabIndex = 1582
        Me.flag_58b.TabStop = False
        '
        'lbl_Name58a
        '
        Me.lbl_Name58a.AutoSize = True
        Me.lbl_Name58a.Location = New System.Drawing.Point(69, 3653)
        Me.lbl_Name58a.Name = "lbl_Name58a"
        Me.lbl_Name58a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name58a.TabIndex = 1581
        Me.lbl_Name58a.Text = "Name 58a"
        '
        'flag_58a
        '
        Me.flag_58a.Location = New System.Drawing.Point(31, 3646)
        Me.flag_58a.Name = "flag_58a"
        Me.flag_58a.Size = New System.Drawing.Size(32, 20)
        Me.flag_58a.TabIndex = 1580
        Me.flag_58a.TabStop = False
        '
        'lbl_No58
        '
        Me.lbl_No58.AutoSize = True
        Me.lbl_No58.Location = New System.Drawing.Point(12, 3660)
        Me.lbl_No58.Name = "lbl_No58"
        Me.lbl_No58.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No58.TabIndex = 1579
        Me.lbl_No58.Text = "58"
        '
        'ln58
        '
        Me.ln58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln58.Location = New System.Drawing.Point(12, 3693)
        Me.ln58.Name = "ln58"
        Me.ln58.Size = New System.Drawing.Size(250, 1)
        Me.ln58.TabIndex = 1578
        '
        'lbl_Name57b
        '
        Me.lbl_Name57b.AutoSize = True
        Me.lbl_Name57b.Location = New System.Drawing.Point(69, 3612)
        Me.lbl_Name57b.Name = "lbl_Name57b"
        Me.lbl_Name57b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name57b.TabIndex = 1577
        Me.lbl_Name57b.Text = "Name 57b"
        '
        'flag_57b
        '
        Me.flag_57b.Location = New System.Drawing.Point(31, 3605)
        Me.flag_57b.Name = "flag_57b"
        Me.flag_57b.Size = New System.Drawing.Size(32, 20)
        Me.flag_57b.TabIndex = 1576
        Me.flag_57b.TabStop = False
        '
        'ln93
        '
        Me.ln93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln93.Location = New System.Drawing.Point(263, 3662)
        Me.ln93.Name = "ln93"
        Me.ln93.Size = New System.Drawing.Size(250, 1)
        Me.ln93.TabIndex = 1575
        '
        'h29
        '
        Me.h29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h29.Location = New System.Drawing.Point(262, 3629)
        Me.h29.Name = "h29"
        Me.h29.Size = New System.Drawing.Size(1, 65)
        Me.h29.TabIndex = 1574
        '
        'lbl_Name57a
        '
        Me.lbl_Name57a.AutoSize = True
        Me.lbl_Name57a.Location = New System.Drawing.Point(69, 3589)
        Me.lbl_Name57a.Name = "lbl_Name57a"
        Me.lbl_Name57a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name57a.TabIndex = 1573
        Me.lbl_Name57a.Text = "Name 57a"
        '
        'flag_57a
        '
        Me.flag_57a.Location = New System.Drawing.Point(31, 3582)
        Me.flag_57a.Name = "flag_57a"
        Me.flag_57a.Size = New System.Drawing.Size(32, 20)
        Me.flag_57a.TabIndex = 1572
        Me.flag_57a.TabStop = False
        '
        'lbl_No57
        '
        Me.lbl_No57.AutoSize = True
        Me.lbl_No57.Location = New System.Drawing.Point(12, 3596)
        Me.lbl_No57.Name = "lbl_No57"
        Me.lbl_No57.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No57.TabIndex = 1571
        Me.lbl_No57.Text = "57"
        '
        'ln57
        '
        Me.ln57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln57.Location = New System.Drawing.Point(12, 3629)
        Me.ln57.Name = "ln57"
        Me.ln57.Size = New System.Drawing.Size(250, 1)
        Me.ln57.TabIndex = 1570
        '
        'h46
        '
        Me.h46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h46.Location = New System.Drawing.Point(512, 3408)
        Me.h46.Name = "h46"
        Me.h46.Size = New System.Drawing.Size(1, 127)
        Me.h46.TabIndex = 1530
        '
        'sc92
        '
        Me.sc92.AutoSize = True
        Me.sc92.Location = New System.Drawing.Point(279, 3542)
        Me.sc92.Name = "sc92"
        Me.sc92.Size = New System.Drawing.Size(94, 13)
        Me.sc92.TabIndex = 1529
        Me.sc92.Text = "21-11 11-21 21-19"
        '
        'lbl_Name92b
        '
        Me.lbl_Name92b.AutoSize = True
        Me.lbl_Name92b.Location = New System.Drawing.Point(317, 3515)
        Me.lbl_Name92b.Name = "lbl_Name92b"
        Me.lbl_Name92b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name92b.TabIndex = 1528
        Me.lbl_Name92b.Text = "Name 92b"
        '
        'flag_92b
        '
        Me.flag_92b.Location = New System.Drawing.Point(279, 3508)
        Me.flag_92b.Name = "flag_92b"
        Me.flag_92b.Size = New System.Drawing.Size(32, 20)
        Me.flag_92b.TabIndex = 1527
        Me.flag_92b.TabStop = False
        '
        'lbl_Name92a
        '
        Me.lbl_Name92a.AutoSize = True
        Me.lbl_Name92a.Location = New System.Drawing.Point(317, 3492)
        Me.lbl_Name92a.Name = "lbl_Name92a"
        Me.lbl_Name92a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name92a.TabIndex = 1526
        Me.lbl_Name92a.Text = "Name 92a"
        '
        'flag_92a
        '
        Me.flag_92a.Location = New System.Drawing.Point(279, 3485)
        Me.flag_92a.Name = "flag_92a"
        Me.flag_92a.Size = New System.Drawing.Size(32, 20)
        Me.flag_92a.TabIndex = 1525
        Me.flag_92a.TabStop = False
        '
        'sc91
        '
        Me.sc91.AutoSize = True
        Me.sc91.Location = New System.Drawing.Point(276, 3415)
        Me.sc91.Name = "sc91"
        Me.sc91.Size = New System.Drawing.Size(94, 13)
        Me.sc91.TabIndex = 1524
        Me.sc91.Text = "21-11 11-21 21-19"
        '
        'lbl_Name91b
        '
        Me.lbl_Name91b.AutoSize = True
        Me.lbl_Name91b.Location = New System.Drawing.Point(317, 3388)
        Me.lbl_Name91b.Name = "lbl_Name91b"
        Me.lbl_Name91b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name91b.TabIndex = 1523
        Me.lbl_Name91b.Text = "Name 91b"
        '
        'flag_91b
        '
        Me.flag_91b.Location = New System.Drawing.Point(279, 3381)
        Me.flag_91b.Name = "flag_91b"
        Me.flag_91b.Size = New System.Drawing.Size(32, 20)
        Me.flag_91b.TabIndex = 1522
        Me.flag_91b.TabStop = False
        '
        'lbl_Name91a
        '
        Me.lbl_Name91a.AutoSize = True
        Me.lbl_Name91a.Location = New System.Drawing.Point(317, 3365)
        Me.lbl_Name91a.Name = "lbl_Name91a"
        Me.lbl_Name91a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name91a.TabIndex = 1521
        Me.lbl_Name91a.Text = "Name 91a"
        '
        'flag_91a
        '
        Me.flag_91a.Location = New System.Drawing.Point(279, 3358)
        Me.flag_91a.Name = "flag_91a"
        Me.flag_91a.Size = New System.Drawing.Size(32, 20)
        Me.flag_91a.TabIndex = 1520
        Me.flag_91a.TabStop = False
        '
        'lbl_Name56b
        '
        Me.lbl_Name56b.AutoSize = True
        Me.lbl_Name56b.Location = New System.Drawing.Point(69, 3549)
        Me.lbl_Name56b.Name = "lbl_Name56b"
        Me.lbl_Name56b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name56b.TabIndex = 1519
        Me.lbl_Name56b.Text = "Name 56b"
        '
        'flag_56b
        '
        Me.flag_56b.Location = New System.Drawing.Point(31, 3542)
        Me.flag_56b.Name = "flag_56b"
        Me.flag_56b.Size = New System.Drawing.Size(32, 20)
        Me.flag_56b.TabIndex = 1518
        Me.flag_56b.TabStop = False
        '
        'lbl_Name56a
        '
        Me.lbl_Name56a.AutoSize = True
        Me.lbl_Name56a.Location = New System.Drawing.Point(69, 3526)
        Me.lbl_Name56a.Name = "lbl_Name56a"
        Me.lbl_Name56a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name56a.TabIndex = 1517
        Me.lbl_Name56a.Text = "Name 56a"
        '
        'flag_56a
        '
        Me.flag_56a.Location = New System.Drawing.Point(31, 3519)
        Me.flag_56a.Name = "flag_56a"
        Me.flag_56a.Size = New System.Drawing.Size(32, 20)
        Me.flag_56a.TabIndex = 1516
        Me.flag_56a.TabStop = False
        '
        'lbl_No56
        '
        Me.lbl_No56.AutoSize = True
        Me.lbl_No56.Location = New System.Drawing.Point(12, 3533)
        Me.lbl_No56.Name = "lbl_No56"
        Me.lbl_No56.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No56.TabIndex = 1515
        Me.lbl_No56.Text = "56"
        '
        'ln56
        '
        Me.ln56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln56.Location = New System.Drawing.Point(12, 3566)
        Me.ln56.Name = "ln56"
        Me.ln56.Size = New System.Drawing.Size(250, 1)
        Me.ln56.TabIndex = 1514
        '
        'lbl_Name55b
        '
        Me.lbl_Name55b.AutoSize = True
        Me.lbl_Name55b.Location = New System.Drawing.Point(69, 3485)
        Me.lbl_Name55b.Name = "lbl_Name55b"
        Me.lbl_Name55b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name55b.TabIndex = 1513
        Me.lbl_Name55b.Text = "Name 55b"
        '
        'flag_55b
        '
        Me.flag_55b.Location = New System.Drawing.Point(31, 3478)
        Me.flag_55b.Name = "flag_55b"
        Me.flag_55b.Size = New System.Drawing.Size(32, 20)
        Me.flag_55b.TabIndex = 1512
        Me.flag_55b.TabStop = False
        '
        'ln92
        '
        Me.ln92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln92.Location = New System.Drawing.Point(263, 3535)
        Me.ln92.Name = "ln92"
        Me.ln92.Size = New System.Drawing.Size(250, 1)
        Me.ln92.TabIndex = 1511
        '
        'h28
        '
        Me.h28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h28.Location = New System.Drawing.Point(262, 3502)
        Me.h28.Name = "h28"
        Me.h28.Size = New System.Drawing.Size(1, 65)
        Me.h28.TabIndex = 1510
        '
        'lbl_Name55a
        '
        Me.lbl_Name55a.AutoSize = True
        Me.lbl_Name55a.Location = New System.Drawing.Point(69, 3462)
        Me.lbl_Name55a.Name = "lbl_Name55a"
        Me.lbl_Name55a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name55a.TabIndex = 1509
        Me.lbl_Name55a.Text = "Name 55a"
        '
    End Sub

End Class
