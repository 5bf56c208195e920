Partial Class frmDrawDouble
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel_Draws = New System.Windows.Forms.Panel
        Me.sc127 = New System.Windows.Forms.Label
        Me.lbl_Name127b = New System.Windows.Forms.Label
        Me.flag_127b = New System.Windows.Forms.PictureBox
        Me.lbl_Name127a = New System.Windows.Forms.Label
        Me.flag_127a = New System.Windows.Forms.PictureBox
        Me.ln127 = New System.Windows.Forms.Label
        Me.sc126 = New System.Windows.Forms.Label
        Me.lbl_Name126b = New System.Windows.Forms.Label
        Me.flag_126b = New System.Windows.Forms.PictureBox
        Me.lbl_Name126a = New System.Windows.Forms.Label
        Me.flag_126a = New System.Windows.Forms.PictureBox
        Me.sc125 = New System.Windows.Forms.Label
        Me.lbl_Name125b = New System.Windows.Forms.Label
        Me.flag_125b = New System.Windows.Forms.PictureBox
        Me.lbl_Name125a = New System.Windows.Forms.Label
        Me.flag_125a = New System.Windows.Forms.PictureBox
        Me.h63 = New System.Windows.Forms.Label
        Me.ln126 = New System.Windows.Forms.Label
        Me.ln125 = New System.Windows.Forms.Label
        Me.sc124 = New System.Windows.Forms.Label
        Me.lbl_Name124b = New System.Windows.Forms.Label
        Me.flag_124b = New System.Windows.Forms.PictureBox
        Me.lbl_Name124a = New System.Windows.Forms.Label
        Me.flag_124a = New System.Windows.Forms.PictureBox
        Me.sc123 = New System.Windows.Forms.Label
        Me.lbl_Name123b = New System.Windows.Forms.Label
        Me.flag_123b = New System.Windows.Forms.PictureBox
        Me.lbl_Name123a = New System.Windows.Forms.Label
        Me.flag_123a = New System.Windows.Forms.PictureBox
        Me.h62 = New System.Windows.Forms.Label
        Me.ln124 = New System.Windows.Forms.Label
        Me.ln123 = New System.Windows.Forms.Label
        Me.sc122 = New System.Windows.Forms.Label
        Me.lbl_Name122b = New System.Windows.Forms.Label
        Me.flag_122b = New System.Windows.Forms.PictureBox
        Me.lbl_Name122a = New System.Windows.Forms.Label
        Me.flag_122a = New System.Windows.Forms.PictureBox
        Me.sc121 = New System.Windows.Forms.Label
        Me.lbl_Name121b = New System.Windows.Forms.Label
        Me.flag_121b = New System.Windows.Forms.PictureBox
        Me.lbl_Name121a = New System.Windows.Forms.Label
        Me.flag_121a = New System.Windows.Forms.PictureBox
        Me.h61 = New System.Windows.Forms.Label
        Me.ln122 = New System.Windows.Forms.Label
        Me.ln121 = New System.Windows.Forms.Label
        Me.sc120 = New System.Windows.Forms.Label
        Me.lbl_Name120b = New System.Windows.Forms.Label
        Me.flag_120b = New System.Windows.Forms.PictureBox
        Me.lbl_Name120a = New System.Windows.Forms.Label
        Me.flag_120a = New System.Windows.Forms.PictureBox
        Me.sc119 = New System.Windows.Forms.Label
        Me.lbl_Name119b = New System.Windows.Forms.Label
        Me.flag_119b = New System.Windows.Forms.PictureBox
        Me.lbl_Name119a = New System.Windows.Forms.Label
        Me.flag_119a = New System.Windows.Forms.PictureBox
        Me.h60 = New System.Windows.Forms.Label
        Me.ln120 = New System.Windows.Forms.Label
        Me.ln119 = New System.Windows.Forms.Label
        Me.sc118 = New System.Windows.Forms.Label
        Me.lbl_Name118b = New System.Windows.Forms.Label
        Me.flag_118b = New System.Windows.Forms.PictureBox
        Me.lbl_Name118a = New System.Windows.Forms.Label
        Me.flag_118a = New System.Windows.Forms.PictureBox
        Me.sc117 = New System.Windows.Forms.Label
        Me.lbl_Name117b = New System.Windows.Forms.Label
        Me.flag_117b = New System.Windows.Forms.PictureBox
        Me.lbl_Name117a = New System.Windows.Forms.Label
        Me.flag_117a = New System.Windows.Forms.PictureBox
        Me.h59 = New System.Windows.Forms.Label
        Me.ln118 = New System.Windows.Forms.Label
        Me.ln117 = New System.Windows.Forms.Label
        Me.sc116 = New System.Windows.Forms.Label
        Me.lbl_Name116b = New System.Windows.Forms.Label
        Me.flag_116b = New System.Windows.Forms.PictureBox
        Me.lbl_Name116a = New System.Windows.Forms.Label
        Me.flag_116a = New System.Windows.Forms.PictureBox
        Me.sc115 = New System.Windows.Forms.Label
        Me.lbl_Name115b = New System.Windows.Forms.Label
        Me.flag_115b = New System.Windows.Forms.PictureBox
        Me.lbl_Name115a = New System.Windows.Forms.Label
        Me.flag_115a = New System.Windows.Forms.PictureBox
        Me.h58 = New System.Windows.Forms.Label
        Me.ln116 = New System.Windows.Forms.Label
        Me.ln115 = New System.Windows.Forms.Label
        Me.sc114 = New System.Windows.Forms.Label
        Me.lbl_Name114b = New System.Windows.Forms.Label
        Me.flag_114b = New System.Windows.Forms.PictureBox
        Me.lbl_Name114a = New System.Windows.Forms.Label
        Me.flag_114a = New System.Windows.Forms.PictureBox
        Me.sc113 = New System.Windows.Forms.Label
        Me.lbl_Name113b = New System.Windows.Forms.Label
        Me.flag_113b = New System.Windows.Forms.PictureBox
        Me.lbl_Name113a = New System.Windows.Forms.Label
        Me.flag_113a = New System.Windows.Forms.PictureBox
        Me.h57 = New System.Windows.Forms.Label
        Me.ln114 = New System.Windows.Forms.Label
        Me.ln113 = New System.Windows.Forms.Label
        Me.sc112 = New System.Windows.Forms.Label
        Me.lbl_Name112b = New System.Windows.Forms.Label
        Me.flag_112b = New System.Windows.Forms.PictureBox
        Me.lbl_Name112A = New System.Windows.Forms.Label
        Me.flag_112a = New System.Windows.Forms.PictureBox
        Me.sc111 = New System.Windows.Forms.Label
        Me.lbl_Name111b = New System.Windows.Forms.Label
        Me.flag_111b = New System.Windows.Forms.PictureBox
        Me.lbl_Name111a = New System.Windows.Forms.Label
        Me.flag_111a = New System.Windows.Forms.PictureBox
        Me.h56 = New System.Windows.Forms.Label
        Me.ln112 = New System.Windows.Forms.Label
        Me.ln111 = New System.Windows.Forms.Label
        Me.sc110 = New System.Windows.Forms.Label
        Me.lbl_Name110b = New System.Windows.Forms.Label
        Me.flag_110b = New System.Windows.Forms.PictureBox
        Me.lbl_Name110a = New System.Windows.Forms.Label
        Me.flag_110a = New System.Windows.Forms.PictureBox
        Me.sc109 = New System.Windows.Forms.Label
        Me.lbl_Name109b = New System.Windows.Forms.Label
        Me.flag_109b = New System.Windows.Forms.PictureBox
        Me.lbl_Name109a = New System.Windows.Forms.Label
        Me.flag_109a = New System.Windows.Forms.PictureBox
        Me.h55 = New System.Windows.Forms.Label
        Me.ln110 = New System.Windows.Forms.Label
        Me.ln109 = New System.Windows.Forms.Label
        Me.sc108 = New System.Windows.Forms.Label
        Me.lbl_Name108b = New System.Windows.Forms.Label
        Me.flag_108b = New System.Windows.Forms.PictureBox
        Me.lbl_Name108a = New System.Windows.Forms.Label
        Me.flag_108a = New System.Windows.Forms.PictureBox
        Me.sc107 = New System.Windows.Forms.Label
        Me.lbl_Name107b = New System.Windows.Forms.Label
        Me.flag_107b = New System.Windows.Forms.PictureBox
        Me.lbl_Name107a = New System.Windows.Forms.Label
        Me.flag_107a = New System.Windows.Forms.PictureBox
        Me.h54 = New System.Windows.Forms.Label
        Me.ln108 = New System.Windows.Forms.Label
        Me.ln107 = New System.Windows.Forms.Label
        Me.sc106 = New System.Windows.Forms.Label
        Me.lbl_Name106b = New System.Windows.Forms.Label
        Me.flag_106b = New System.Windows.Forms.PictureBox
        Me.lbl_Name106a = New System.Windows.Forms.Label
        Me.flag_106a = New System.Windows.Forms.PictureBox
        Me.sc105 = New System.Windows.Forms.Label
        Me.lbl_Name105b = New System.Windows.Forms.Label
        Me.flag_105b = New System.Windows.Forms.PictureBox
        Me.lbl_Name105a = New System.Windows.Forms.Label
        Me.flag_105a = New System.Windows.Forms.PictureBox
        Me.h53 = New System.Windows.Forms.Label
        Me.ln106 = New System.Windows.Forms.Label
        Me.ln105 = New System.Windows.Forms.Label
        Me.sc104 = New System.Windows.Forms.Label
        Me.lbl_Name104b = New System.Windows.Forms.Label
        Me.flag_104b = New System.Windows.Forms.PictureBox
        Me.lbl_Name104a = New System.Windows.Forms.Label
        Me.flag_104a = New System.Windows.Forms.PictureBox
        Me.sc103 = New System.Windows.Forms.Label
        Me.lbl_Name103b = New System.Windows.Forms.Label
        Me.flag_103b = New System.Windows.Forms.PictureBox
        Me.lbl_Name103a = New System.Windows.Forms.Label
        Me.flag_103a = New System.Windows.Forms.PictureBox
        Me.h52 = New System.Windows.Forms.Label
        Me.ln104 = New System.Windows.Forms.Label
        Me.ln103 = New System.Windows.Forms.Label
        Me.sc102 = New System.Windows.Forms.Label
        Me.lbl_Name102b = New System.Windows.Forms.Label
        Me.flag_102b = New System.Windows.Forms.PictureBox
        Me.lbl_Name102a = New System.Windows.Forms.Label
        Me.flag_102a = New System.Windows.Forms.PictureBox
        Me.sc101 = New System.Windows.Forms.Label
        Me.lbl_Name101b = New System.Windows.Forms.Label
        Me.flag_101b = New System.Windows.Forms.PictureBox
        Me.lbl_Name101a = New System.Windows.Forms.Label
        Me.flag_101a = New System.Windows.Forms.PictureBox
        Me.h51 = New System.Windows.Forms.Label
        Me.ln102 = New System.Windows.Forms.Label
        Me.ln101 = New System.Windows.Forms.Label
        Me.sc100 = New System.Windows.Forms.Label
        Me.lbl_Name100b = New System.Windows.Forms.Label
        Me.flag_100b = New System.Windows.Forms.PictureBox
        Me.lbl_Name100a = New System.Windows.Forms.Label
        Me.flag_100a = New System.Windows.Forms.PictureBox
        Me.sc99 = New System.Windows.Forms.Label
        Me.lbl_Name99b = New System.Windows.Forms.Label
        Me.flag_99b = New System.Windows.Forms.PictureBox
        Me.lbl_Name99a = New System.Windows.Forms.Label
        Me.flag_99a = New System.Windows.Forms.PictureBox
        Me.h50 = New System.Windows.Forms.Label
        Me.ln100 = New System.Windows.Forms.Label
        Me.ln99 = New System.Windows.Forms.Label
        Me.sc98 = New System.Windows.Forms.Label
        Me.lbl_Name98b = New System.Windows.Forms.Label
        Me.flag_98b = New System.Windows.Forms.PictureBox
        Me.lbl_Name98a = New System.Windows.Forms.Label
        Me.flag_98a = New System.Windows.Forms.PictureBox
        Me.sc97 = New System.Windows.Forms.Label
        Me.lbl_Name97b = New System.Windows.Forms.Label
        Me.flag_97b = New System.Windows.Forms.PictureBox
        Me.lbl_Name97a = New System.Windows.Forms.Label
        Me.flag_97a = New System.Windows.Forms.PictureBox
        Me.h49 = New System.Windows.Forms.Label
        Me.ln98 = New System.Windows.Forms.Label
        Me.ln97 = New System.Windows.Forms.Label
        Me.lbl_space = New System.Windows.Forms.Label
        Me.h48 = New System.Windows.Forms.Label
        Me.sc96 = New System.Windows.Forms.Label
        Me.lbl_Name96b = New System.Windows.Forms.Label
        Me.flag_96b = New System.Windows.Forms.PictureBox
        Me.lbl_Name96a = New System.Windows.Forms.Label
        Me.flag_96a = New System.Windows.Forms.PictureBox
        Me.sc95 = New System.Windows.Forms.Label
        Me.lbl_Name95b = New System.Windows.Forms.Label
        Me.flag_95b = New System.Windows.Forms.PictureBox
        Me.lbl_Name95a = New System.Windows.Forms.Label
        Me.flag_95a = New System.Windows.Forms.PictureBox
        Me.lbl_Name64b = New System.Windows.Forms.Label
        Me.flag_64b = New System.Windows.Forms.PictureBox
        Me.lbl_Name64a = New System.Windows.Forms.Label
        Me.flag_64a = New System.Windows.Forms.PictureBox
        Me.lbl_No64 = New System.Windows.Forms.Label
        Me.ln64 = New System.Windows.Forms.Label
        Me.lbl_Name63b = New System.Windows.Forms.Label
        Me.flag_63b = New System.Windows.Forms.PictureBox
        Me.ln96 = New System.Windows.Forms.Label
        Me.h32 = New System.Windows.Forms.Label
        Me.lbl_Name63a = New System.Windows.Forms.Label
        Me.flag_63a = New System.Windows.Forms.PictureBox
        Me.lbl_No63 = New System.Windows.Forms.Label
        Me.ln63 = New System.Windows.Forms.Label
        Me.lbl_Name62b = New System.Windows.Forms.Label
        Me.flag_62b = New System.Windows.Forms.PictureBox
        Me.lbl_Name62a = New System.Windows.Forms.Label
        Me.flag_62a = New System.Windows.Forms.PictureBox
        Me.lbl_No62 = New System.Windows.Forms.Label
        Me.ln62 = New System.Windows.Forms.Label
        Me.lbl_Name61b = New System.Windows.Forms.Label
        Me.flag_61b = New System.Windows.Forms.PictureBox
        Me.ln95 = New System.Windows.Forms.Label
        Me.h31 = New System.Windows.Forms.Label
        Me.lbl_Name61a = New System.Windows.Forms.Label
        Me.flag_61a = New System.Windows.Forms.PictureBox
        Me.lbl_No61 = New System.Windows.Forms.Label
        Me.ln61 = New System.Windows.Forms.Label
        Me.h47 = New System.Windows.Forms.Label
        Me.sc94 = New System.Windows.Forms.Label
        Me.lbl_Name94b = New System.Windows.Forms.Label
        Me.flag_94b = New System.Windows.Forms.PictureBox
        Me.lbl_Name94a = New System.Windows.Forms.Label
        Me.flag_94a = New System.Windows.Forms.PictureBox
        Me.sc93 = New System.Windows.Forms.Label
        Me.lbl_Name93b = New System.Windows.Forms.Label
        Me.flag_93b = New System.Windows.Forms.PictureBox
        Me.lbl_Name93a = New System.Windows.Forms.Label
        Me.flag_93a = New System.Windows.Forms.PictureBox
        Me.lbl_Name60b = New System.Windows.Forms.Label
        Me.flag_60b = New System.Windows.Forms.PictureBox
        Me.lbl_Name60a = New System.Windows.Forms.Label
        Me.flag_60a = New System.Windows.Forms.PictureBox
        Me.lbl_No60 = New System.Windows.Forms.Label
        Me.ln60 = New System.Windows.Forms.Label
        Me.lbl_Name59b = New System.Windows.Forms.Label
        Me.flag_59b = New System.Windows.Forms.PictureBox
        Me.ln94 = New System.Windows.Forms.Label
        Me.h30 = New System.Windows.Forms.Label
        Me.lbl_Name59a = New System.Windows.Forms.Label
        Me.flag_59a = New System.Windows.Forms.PictureBox
        Me.lbl_No59 = New System.Windows.Forms.Label
        Me.ln59 = New System.Windows.Forms.Label
        Me.lbl_Name58b = New System.Windows.Forms.Label
        Me.flag_58b = New System.Windows.Forms.PictureBox
        Me.lbl_Name58a = New System.Windows.Forms.Label
        Me.flag_58a = New System.Windows.Forms.PictureBox
        Me.lbl_No58 = New System.Windows.Forms.Label
        Me.ln58 = New System.Windows.Forms.Label
        Me.lbl_Name57b = New System.Windows.Forms.Label
        Me.flag_57b = New System.Windows.Forms.PictureBox
        Me.ln93 = New System.Windows.Forms.Label
        Me.h29 = New System.Windows.Forms.Label
        Me.lbl_Name57a = New System.Windows.Forms.Label
        Me.flag_57a = New System.Windows.Forms.PictureBox
        Me.lbl_No57 = New System.Windows.Forms.Label
        Me.ln57 = New System.Windows.Forms.Label
        Me.h46 = New System.Windows.Forms.Label
        Me.sc92 = New System.Windows.Forms.Label
        Me.lbl_Name92b = New System.Windows.Forms.Label
        Me.flag_92b = New System.Windows.Forms.PictureBox
        Me.lbl_Name92a = New System.Windows.Forms.Label
        Me.flag_92a = New System.Windows.Forms.PictureBox
        Me.sc91 = New System.Windows.Forms.Label
        Me.lbl_Name91b = New System.Windows.Forms.Label
        Me.flag_91b = New System.Windows.Forms.PictureBox
        Me.lbl_Name91a = New System.Windows.Forms.Label
        Me.flag_91a = New System.Windows.Forms.PictureBox
        Me.lbl_Name56b = New System.Windows.Forms.Label
        Me.flag_56b = New System.Windows.Forms.PictureBox
        Me.lbl_Name56a = New System.Windows.Forms.Label
        Me.flag_56a = New System.Windows.Forms.PictureBox
        Me.lbl_No56 = New System.Windows.Forms.Label
        Me.ln56 = New System.Windows.Forms.Label
        Me.lbl_Name55b = New System.Windows.Forms.Label
        Me.flag_55b = New System.Windows.Forms.PictureBox
        Me.ln92 = New System.Windows.Forms.Label
        Me.h28 = New System.Windows.Forms.Label
        Me.lbl_Name55a = New System.Windows.Forms.Label
        Me.flag_55a = New System.Windows.Forms.PictureBox
        Me.lbl_No55 = New System.Windows.Forms.Label
        Me.ln55 = New System.Windows.Forms.Label
        Me.lbl_Name54b = New System.Windows.Forms.Label
        Me.flag_54b = New System.Windows.Forms.PictureBox
        Me.lbl_Name54a = New System.Windows.Forms.Label
        Me.flag_54a = New System.Windows.Forms.PictureBox
        Me.lbl_No54 = New System.Windows.Forms.Label
        Me.ln54 = New System.Windows.Forms.Label
        Me.lbl_Name53b = New System.Windows.Forms.Label
        Me.flag_53b = New System.Windows.Forms.PictureBox
        Me.ln91 = New System.Windows.Forms.Label
        Me.h27 = New System.Windows.Forms.Label
        Me.lbl_Name53a = New System.Windows.Forms.Label
        Me.flag_53a = New System.Windows.Forms.PictureBox
        Me.lbl_No53 = New System.Windows.Forms.Label
        Me.ln53 = New System.Windows.Forms.Label
        Me.h45 = New System.Windows.Forms.Label
        Me.sc90 = New System.Windows.Forms.Label
        Me.lbl_Name90b = New System.Windows.Forms.Label
        Me.flag_90b = New System.Windows.Forms.PictureBox
        Me.lbl_Name90a = New System.Windows.Forms.Label
        Me.flag_90a = New System.Windows.Forms.PictureBox
        Me.sc89 = New System.Windows.Forms.Label
        Me.lbl_Name89b = New System.Windows.Forms.Label
        Me.flag_89b = New System.Windows.Forms.PictureBox
        Me.lbl_Name89a = New System.Windows.Forms.Label
        Me.flag_89a = New System.Windows.Forms.PictureBox
        Me.lbl_Name52b = New System.Windows.Forms.Label
        Me.flag_52b = New System.Windows.Forms.PictureBox
        Me.lbl_Name52a = New System.Windows.Forms.Label
        Me.flag_52a = New System.Windows.Forms.PictureBox
        Me.lbl_No52 = New System.Windows.Forms.Label
        Me.ln52 = New System.Windows.Forms.Label
        Me.lbl_Name51b = New System.Windows.Forms.Label
        Me.flag_51b = New System.Windows.Forms.PictureBox
        Me.ln90 = New System.Windows.Forms.Label
        Me.h26 = New System.Windows.Forms.Label
        Me.lbl_Name51a = New System.Windows.Forms.Label
        Me.flag_51a = New System.Windows.Forms.PictureBox
        Me.lbl_No51 = New System.Windows.Forms.Label
        Me.ln51 = New System.Windows.Forms.Label
        Me.lbl_Name50b = New System.Windows.Forms.Label
        Me.flag_50b = New System.Windows.Forms.PictureBox
        Me.lbl_Name50a = New System.Windows.Forms.Label
        Me.flag_50a = New System.Windows.Forms.PictureBox
        Me.lbl_No50 = New System.Windows.Forms.Label
        Me.ln50 = New System.Windows.Forms.Label
        Me.lbl_Name49b = New System.Windows.Forms.Label
        Me.flag_49b = New System.Windows.Forms.PictureBox
        Me.ln89 = New System.Windows.Forms.Label
        Me.h25 = New System.Windows.Forms.Label
        Me.lbl_Name49a = New System.Windows.Forms.Label
        Me.flag_49a = New System.Windows.Forms.PictureBox
        Me.lbl_No49 = New System.Windows.Forms.Label
        Me.ln49 = New System.Windows.Forms.Label
        Me.h44 = New System.Windows.Forms.Label
        Me.sc88 = New System.Windows.Forms.Label
        Me.lbl_Name88b = New System.Windows.Forms.Label
        Me.flag_88b = New System.Windows.Forms.PictureBox
        Me.lbl_Name88a = New System.Windows.Forms.Label
        Me.flag_88a = New System.Windows.Forms.PictureBox
        Me.sc87 = New System.Windows.Forms.Label
        Me.lbl_Name87b = New System.Windows.Forms.Label
        Me.flag_87b = New System.Windows.Forms.PictureBox
        Me.lbl_Name87a = New System.Windows.Forms.Label
        Me.flag_87a = New System.Windows.Forms.PictureBox
        Me.lbl_Name48b = New System.Windows.Forms.Label
        Me.flag_48b = New System.Windows.Forms.PictureBox
        Me.lbl_Name48a = New System.Windows.Forms.Label
        Me.flag_48a = New System.Windows.Forms.PictureBox
        Me.lbl_No48 = New System.Windows.Forms.Label
        Me.ln48 = New System.Windows.Forms.Label
        Me.lbl_Name47b = New System.Windows.Forms.Label
        Me.flag_47b = New System.Windows.Forms.PictureBox
        Me.ln88 = New System.Windows.Forms.Label
        Me.h24 = New System.Windows.Forms.Label
        Me.lbl_Name47a = New System.Windows.Forms.Label
        Me.flag_47a = New System.Windows.Forms.PictureBox
        Me.lbl_No47 = New System.Windows.Forms.Label
        Me.ln47 = New System.Windows.Forms.Label
        Me.lbl_Name46b = New System.Windows.Forms.Label
        Me.flag_46b = New System.Windows.Forms.PictureBox
        Me.lbl_Name46a = New System.Windows.Forms.Label
        Me.flag_46a = New System.Windows.Forms.PictureBox
        Me.lbl_No46 = New System.Windows.Forms.Label
        Me.ln46 = New System.Windows.Forms.Label
        Me.lbl_Name45b = New System.Windows.Forms.Label
        Me.flag_45b = New System.Windows.Forms.PictureBox
        Me.ln87 = New System.Windows.Forms.Label
        Me.h23 = New System.Windows.Forms.Label
        Me.lbl_Name45a = New System.Windows.Forms.Label
        Me.flag_45a = New System.Windows.Forms.PictureBox
        Me.lbl_No45 = New System.Windows.Forms.Label
        Me.ln45 = New System.Windows.Forms.Label
        Me.h43 = New System.Windows.Forms.Label
        Me.sc86 = New System.Windows.Forms.Label
        Me.lbl_Name86b = New System.Windows.Forms.Label
        Me.flag_86b = New System.Windows.Forms.PictureBox
        Me.lbl_Name86a = New System.Windows.Forms.Label
        Me.flag_86a = New System.Windows.Forms.PictureBox
        Me.sc85 = New System.Windows.Forms.Label
        Me.lbl_Name85b = New System.Windows.Forms.Label
        Me.flag_85b = New System.Windows.Forms.PictureBox
        Me.lbl_Name85a = New System.Windows.Forms.Label
        Me.flag_85a = New System.Windows.Forms.PictureBox
        Me.lbl_Name44b = New System.Windows.Forms.Label
        Me.flag_44b = New System.Windows.Forms.PictureBox
        Me.lbl_Name44a = New System.Windows.Forms.Label
        Me.flag_44a = New System.Windows.Forms.PictureBox
        Me.lbl_No44 = New System.Windows.Forms.Label
        Me.ln44 = New System.Windows.Forms.Label
        Me.lbl_Name43b = New System.Windows.Forms.Label
        Me.flag_43b = New System.Windows.Forms.PictureBox
        Me.ln86 = New System.Windows.Forms.Label
        Me.h22 = New System.Windows.Forms.Label
        Me.lbl_Name43a = New System.Windows.Forms.Label
        Me.flag_43a = New System.Windows.Forms.PictureBox
        Me.lbl_No43 = New System.Windows.Forms.Label
        Me.ln43 = New System.Windows.Forms.Label
        Me.lbl_Name42b = New System.Windows.Forms.Label
        Me.flag_42b = New System.Windows.Forms.PictureBox
        Me.lbl_Name42a = New System.Windows.Forms.Label
        Me.flag_42a = New System.Windows.Forms.PictureBox
        Me.lbl_No42 = New System.Windows.Forms.Label
        Me.ln42 = New System.Windows.Forms.Label
        Me.lbl_Name41b = New System.Windows.Forms.Label
        Me.flag_41b = New System.Windows.Forms.PictureBox
        Me.ln85 = New System.Windows.Forms.Label
        Me.h21 = New System.Windows.Forms.Label
        Me.lbl_Name41a = New System.Windows.Forms.Label
        Me.flag_41a = New System.Windows.Forms.PictureBox
        Me.lbl_No41 = New System.Windows.Forms.Label
        Me.ln41 = New System.Windows.Forms.Label
        Me.h42 = New System.Windows.Forms.Label
        Me.sc84 = New System.Windows.Forms.Label
        Me.lbl_Name84b = New System.Windows.Forms.Label
        Me.flag_84b = New System.Windows.Forms.PictureBox
        Me.lbl_Name84a = New System.Windows.Forms.Label
        Me.flag_84a = New System.Windows.Forms.PictureBox
        Me.sc83 = New System.Windows.Forms.Label
        Me.lbl_Name83b = New System.Windows.Forms.Label
        Me.flag_83b = New System.Windows.Forms.PictureBox
        Me.lbl_Name83a = New System.Windows.Forms.Label
        Me.flag_83a = New System.Windows.Forms.PictureBox
        Me.lbl_Name40b = New System.Windows.Forms.Label
        Me.flag_40b = New System.Windows.Forms.PictureBox
        Me.lbl_Name40a = New System.Windows.Forms.Label
        Me.flag_40a = New System.Windows.Forms.PictureBox
        Me.lbl_No40 = New System.Windows.Forms.Label
        Me.ln40 = New System.Windows.Forms.Label
        Me.lbl_Name39b = New System.Windows.Forms.Label
        Me.flag_39b = New System.Windows.Forms.PictureBox
        Me.ln84 = New System.Windows.Forms.Label
        Me.h20 = New System.Windows.Forms.Label
        Me.lbl_Name39a = New System.Windows.Forms.Label
        Me.flag_39a = New System.Windows.Forms.PictureBox
        Me.lbl_No39 = New System.Windows.Forms.Label
        Me.ln39 = New System.Windows.Forms.Label
        Me.lbl_Name38b = New System.Windows.Forms.Label
        Me.flag_38b = New System.Windows.Forms.PictureBox
        Me.lbl_Name38a = New System.Windows.Forms.Label
        Me.flag_38a = New System.Windows.Forms.PictureBox
        Me.lbl_No38 = New System.Windows.Forms.Label
        Me.ln38 = New System.Windows.Forms.Label
        Me.lbl_Name37b = New System.Windows.Forms.Label
        Me.flag_37b = New System.Windows.Forms.PictureBox
        Me.ln83 = New System.Windows.Forms.Label
        Me.h19 = New System.Windows.Forms.Label
        Me.lbl_Name37a = New System.Windows.Forms.Label
        Me.flag_37a = New System.Windows.Forms.PictureBox
        Me.lbl_No37 = New System.Windows.Forms.Label
        Me.ln37 = New System.Windows.Forms.Label
        Me.h41 = New System.Windows.Forms.Label
        Me.sc82 = New System.Windows.Forms.Label
        Me.lbl_Name82b = New System.Windows.Forms.Label
        Me.flag_82b = New System.Windows.Forms.PictureBox
        Me.lbl_Name82a = New System.Windows.Forms.Label
        Me.flag_82a = New System.Windows.Forms.PictureBox
        Me.sc81 = New System.Windows.Forms.Label
        Me.lbl_Name81b = New System.Windows.Forms.Label
        Me.flag_81b = New System.Windows.Forms.PictureBox
        Me.lbl_Name81a = New System.Windows.Forms.Label
        Me.flag_81a = New System.Windows.Forms.PictureBox
        Me.lbl_Name36b = New System.Windows.Forms.Label
        Me.flag_36b = New System.Windows.Forms.PictureBox
        Me.lbl_Name36a = New System.Windows.Forms.Label
        Me.flag_36a = New System.Windows.Forms.PictureBox
        Me.lbl_No36 = New System.Windows.Forms.Label
        Me.ln36 = New System.Windows.Forms.Label
        Me.lbl_Name35b = New System.Windows.Forms.Label
        Me.flag_35b = New System.Windows.Forms.PictureBox
        Me.ln82 = New System.Windows.Forms.Label
        Me.h18 = New System.Windows.Forms.Label
        Me.lbl_Name35a = New System.Windows.Forms.Label
        Me.flag_35a = New System.Windows.Forms.PictureBox
        Me.lbl_No35 = New System.Windows.Forms.Label
        Me.ln35 = New System.Windows.Forms.Label
        Me.lbl_Name34b = New System.Windows.Forms.Label
        Me.flag_34b = New System.Windows.Forms.PictureBox
        Me.lbl_Name34a = New System.Windows.Forms.Label
        Me.flag_34a = New System.Windows.Forms.PictureBox
        Me.lbl_No34 = New System.Windows.Forms.Label
        Me.ln34 = New System.Windows.Forms.Label
        Me.lbl_Name33b = New System.Windows.Forms.Label
        Me.flag_33b = New System.Windows.Forms.PictureBox
        Me.ln81 = New System.Windows.Forms.Label
        Me.h17 = New System.Windows.Forms.Label
        Me.lbl_Name33a = New System.Windows.Forms.Label
        Me.flag_33a = New System.Windows.Forms.PictureBox
        Me.lbl_No33 = New System.Windows.Forms.Label
        Me.ln33 = New System.Windows.Forms.Label
        Me.h40 = New System.Windows.Forms.Label
        Me.sc80 = New System.Windows.Forms.Label
        Me.lbl_Name80b = New System.Windows.Forms.Label
        Me.flag_80b = New System.Windows.Forms.PictureBox
        Me.lbl_Name80a = New System.Windows.Forms.Label
        Me.flag_80a = New System.Windows.Forms.PictureBox
        Me.sc79 = New System.Windows.Forms.Label
        Me.lbl_Name79b = New System.Windows.Forms.Label
        Me.flag_79b = New System.Windows.Forms.PictureBox
        Me.lbl_Name79a = New System.Windows.Forms.Label
        Me.flag_79a = New System.Windows.Forms.PictureBox
        Me.lbl_Name32b = New System.Windows.Forms.Label
        Me.flag_32b = New System.Windows.Forms.PictureBox
        Me.lbl_Name32a = New System.Windows.Forms.Label
        Me.flag_32a = New System.Windows.Forms.PictureBox
        Me.lbl_No32 = New System.Windows.Forms.Label
        Me.ln32 = New System.Windows.Forms.Label
        Me.lbl_Name31b = New System.Windows.Forms.Label
        Me.flag_31b = New System.Windows.Forms.PictureBox
        Me.ln80 = New System.Windows.Forms.Label
        Me.h16 = New System.Windows.Forms.Label
        Me.lbl_Name31a = New System.Windows.Forms.Label
        Me.flag_31a = New System.Windows.Forms.PictureBox
        Me.lbl_No31 = New System.Windows.Forms.Label
        Me.ln31 = New System.Windows.Forms.Label
        Me.lbl_Name30b = New System.Windows.Forms.Label
        Me.flag_30b = New System.Windows.Forms.PictureBox
        Me.lbl_Name30a = New System.Windows.Forms.Label
        Me.flag_30a = New System.Windows.Forms.PictureBox
        Me.lbl_No30 = New System.Windows.Forms.Label
        Me.ln30 = New System.Windows.Forms.Label
        Me.lbl_Name29b = New System.Windows.Forms.Label
        Me.flag_29b = New System.Windows.Forms.PictureBox
        Me.ln79 = New System.Windows.Forms.Label
        Me.h15 = New System.Windows.Forms.Label
        Me.lbl_Name29a = New System.Windows.Forms.Label
        Me.flag_29a = New System.Windows.Forms.PictureBox
        Me.lbl_No29 = New System.Windows.Forms.Label
        Me.ln29 = New System.Windows.Forms.Label
        Me.h39 = New System.Windows.Forms.Label
        Me.sc78 = New System.Windows.Forms.Label
        Me.lbl_Name78b = New System.Windows.Forms.Label
        Me.flag_78b = New System.Windows.Forms.PictureBox
        Me.lbl_Name78a = New System.Windows.Forms.Label
        Me.flag_78a = New System.Windows.Forms.PictureBox
        Me.sc77 = New System.Windows.Forms.Label
        Me.lbl_Name77b = New System.Windows.Forms.Label
        Me.flag_77b = New System.Windows.Forms.PictureBox
        Me.lbl_Name77a = New System.Windows.Forms.Label
        Me.flag_77a = New System.Windows.Forms.PictureBox
        Me.lbl_Name28b = New System.Windows.Forms.Label
        Me.flag_28b = New System.Windows.Forms.PictureBox
        Me.lbl_Name28a = New System.Windows.Forms.Label
        Me.flag_28a = New System.Windows.Forms.PictureBox
        Me.lbl_No28 = New System.Windows.Forms.Label
        Me.ln28 = New System.Windows.Forms.Label
        Me.lbl_Name27b = New System.Windows.Forms.Label
        Me.flag_27b = New System.Windows.Forms.PictureBox
        Me.ln78 = New System.Windows.Forms.Label
        Me.h14 = New System.Windows.Forms.Label
        Me.lbl_Name27a = New System.Windows.Forms.Label
        Me.flag_27a = New System.Windows.Forms.PictureBox
        Me.lbl_No27 = New System.Windows.Forms.Label
        Me.ln27 = New System.Windows.Forms.Label
        Me.lbl_Name26b = New System.Windows.Forms.Label
        Me.flag_26b = New System.Windows.Forms.PictureBox
        Me.lbl_Name26a = New System.Windows.Forms.Label
        Me.flag_26a = New System.Windows.Forms.PictureBox
        Me.lbl_No26 = New System.Windows.Forms.Label
        Me.ln26 = New System.Windows.Forms.Label
        Me.lbl_Name25b = New System.Windows.Forms.Label
        Me.flag_25b = New System.Windows.Forms.PictureBox
        Me.ln77 = New System.Windows.Forms.Label
        Me.h13 = New System.Windows.Forms.Label
        Me.lbl_Name25a = New System.Windows.Forms.Label
        Me.flag_25a = New System.Windows.Forms.PictureBox
        Me.lbl_No25 = New System.Windows.Forms.Label
        Me.ln25 = New System.Windows.Forms.Label
        Me.h38 = New System.Windows.Forms.Label
        Me.sc76 = New System.Windows.Forms.Label
        Me.lbl_Name76b = New System.Windows.Forms.Label
        Me.flag_76b = New System.Windows.Forms.PictureBox
        Me.lbl_Name76a = New System.Windows.Forms.Label
        Me.flag_76a = New System.Windows.Forms.PictureBox
        Me.sc75 = New System.Windows.Forms.Label
        Me.lbl_Name75b = New System.Windows.Forms.Label
        Me.flag_75b = New System.Windows.Forms.PictureBox
        Me.lbl_Name75a = New System.Windows.Forms.Label
        Me.flag_75a = New System.Windows.Forms.PictureBox
        Me.lbl_Name24b = New System.Windows.Forms.Label
        Me.flag_24b = New System.Windows.Forms.PictureBox
        Me.lbl_Name24a = New System.Windows.Forms.Label
        Me.flag_24a = New System.Windows.Forms.PictureBox
        Me.lbl_No24 = New System.Windows.Forms.Label
        Me.ln24 = New System.Windows.Forms.Label
        Me.lbl_Name23b = New System.Windows.Forms.Label
        Me.flag_23b = New System.Windows.Forms.PictureBox
        Me.ln76 = New System.Windows.Forms.Label
        Me.h12 = New System.Windows.Forms.Label
        Me.lbl_Name23a = New System.Windows.Forms.Label
        Me.flag_23a = New System.Windows.Forms.PictureBox
        Me.lbl_No23 = New System.Windows.Forms.Label
        Me.ln23 = New System.Windows.Forms.Label
        Me.lbl_Name22b = New System.Windows.Forms.Label
        Me.flag_22b = New System.Windows.Forms.PictureBox
        Me.lbl_Name22a = New System.Windows.Forms.Label
        Me.flag_22a = New System.Windows.Forms.PictureBox
        Me.lbl_No22 = New System.Windows.Forms.Label
        Me.ln22 = New System.Windows.Forms.Label
        Me.lbl_Name21b = New System.Windows.Forms.Label
        Me.flag_21b = New System.Windows.Forms.PictureBox
        Me.ln75 = New System.Windows.Forms.Label
        Me.h11 = New System.Windows.Forms.Label
        Me.lbl_Name21a = New System.Windows.Forms.Label
        Me.flag_21a = New System.Windows.Forms.PictureBox
        Me.lbl_No21 = New System.Windows.Forms.Label
        Me.ln21 = New System.Windows.Forms.Label
        Me.h37 = New System.Windows.Forms.Label
        Me.sc74 = New System.Windows.Forms.Label
        Me.lbl_Name74b = New System.Windows.Forms.Label
        Me.flag_74b = New System.Windows.Forms.PictureBox
        Me.lbl_Name74a = New System.Windows.Forms.Label
        Me.flag_74a = New System.Windows.Forms.PictureBox
        Me.sc73 = New System.Windows.Forms.Label
        Me.lbl_Name73b = New System.Windows.Forms.Label
        Me.flag_73b = New System.Windows.Forms.PictureBox
        Me.lbl_Name73a = New System.Windows.Forms.Label
        Me.flag_73a = New System.Windows.Forms.PictureBox
        Me.lbl_Name20b = New System.Windows.Forms.Label
        Me.flag_20b = New System.Windows.Forms.PictureBox
        Me.lbl_Name20a = New System.Windows.Forms.Label
        Me.flag_20a = New System.Windows.Forms.PictureBox
        Me.lbl_No20 = New System.Windows.Forms.Label
        Me.ln20 = New System.Windows.Forms.Label
        Me.lbl_Name19b = New System.Windows.Forms.Label
        Me.flag_19b = New System.Windows.Forms.PictureBox
        Me.ln74 = New System.Windows.Forms.Label
        Me.h10 = New System.Windows.Forms.Label
        Me.lbl_Name19a = New System.Windows.Forms.Label
        Me.flag_19a = New System.Windows.Forms.PictureBox
        Me.lbl_No19 = New System.Windows.Forms.Label
        Me.ln19 = New System.Windows.Forms.Label
        Me.lbl_Name18b = New System.Windows.Forms.Label
        Me.flag_18b = New System.Windows.Forms.PictureBox
        Me.lbl_Name18a = New System.Windows.Forms.Label
        Me.flag_18a = New System.Windows.Forms.PictureBox
        Me.lbl_No18 = New System.Windows.Forms.Label
        Me.ln18 = New System.Windows.Forms.Label
        Me.lbl_Name17b = New System.Windows.Forms.Label
        Me.flag_17b = New System.Windows.Forms.PictureBox
        Me.ln73 = New System.Windows.Forms.Label
        Me.h9 = New System.Windows.Forms.Label
        Me.lbl_Name17a = New System.Windows.Forms.Label
        Me.flag_17a = New System.Windows.Forms.PictureBox
        Me.lbl_No17 = New System.Windows.Forms.Label
        Me.ln17 = New System.Windows.Forms.Label
        Me.h36 = New System.Windows.Forms.Label
        Me.sc72 = New System.Windows.Forms.Label
        Me.lbl_Name72b = New System.Windows.Forms.Label
        Me.flag_72b = New System.Windows.Forms.PictureBox
        Me.lbl_Name72a = New System.Windows.Forms.Label
        Me.flag_72a = New System.Windows.Forms.PictureBox
        Me.sc71 = New System.Windows.Forms.Label
        Me.lbl_Name71b = New System.Windows.Forms.Label
        Me.flag_71b = New System.Windows.Forms.PictureBox
        Me.lbl_Name71a = New System.Windows.Forms.Label
        Me.flag_71a = New System.Windows.Forms.PictureBox
        Me.lbl_Name16b = New System.Windows.Forms.Label
        Me.flag_16b = New System.Windows.Forms.PictureBox
        Me.lbl_Name16a = New System.Windows.Forms.Label
        Me.flag_16a = New System.Windows.Forms.PictureBox
        Me.lbl_No16 = New System.Windows.Forms.Label
        Me.ln16 = New System.Windows.Forms.Label
        Me.lbl_Name15b = New System.Windows.Forms.Label
        Me.flag_15b = New System.Windows.Forms.PictureBox
        Me.ln72 = New System.Windows.Forms.Label
        Me.h8 = New System.Windows.Forms.Label
        Me.lbl_Name15a = New System.Windows.Forms.Label
        Me.flag_15a = New System.Windows.Forms.PictureBox
        Me.lbl_No15 = New System.Windows.Forms.Label
        Me.ln15 = New System.Windows.Forms.Label
        Me.lbl_Name14b = New System.Windows.Forms.Label
        Me.flag_14b = New System.Windows.Forms.PictureBox
        Me.lbl_Name14a = New System.Windows.Forms.Label
        Me.flag_14a = New System.Windows.Forms.PictureBox
        Me.lbl_No14 = New System.Windows.Forms.Label
        Me.ln14 = New System.Windows.Forms.Label
        Me.lbl_Name13b = New System.Windows.Forms.Label
        Me.flag_13b = New System.Windows.Forms.PictureBox
        Me.ln71 = New System.Windows.Forms.Label
        Me.h7 = New System.Windows.Forms.Label
        Me.lbl_Name13a = New System.Windows.Forms.Label
        Me.flag_13a = New System.Windows.Forms.PictureBox
        Me.lbl_No13 = New System.Windows.Forms.Label
        Me.ln13 = New System.Windows.Forms.Label
        Me.sc70 = New System.Windows.Forms.Label
        Me.lbl_Name70b = New System.Windows.Forms.Label
        Me.flag_70b = New System.Windows.Forms.PictureBox
        Me.lbl_Name70a = New System.Windows.Forms.Label
        Me.flag_70a = New System.Windows.Forms.PictureBox
        Me.sc69 = New System.Windows.Forms.Label
        Me.lbl_Name69b = New System.Windows.Forms.Label
        Me.flag_69b = New System.Windows.Forms.PictureBox
        Me.lbl_Name69a = New System.Windows.Forms.Label
        Me.flag_69a = New System.Windows.Forms.PictureBox
        Me.h35 = New System.Windows.Forms.Label
        Me.lbl_Name12b = New System.Windows.Forms.Label
        Me.flag_12b = New System.Windows.Forms.PictureBox
        Me.lbl_Name12a = New System.Windows.Forms.Label
        Me.flag_12a = New System.Windows.Forms.PictureBox
        Me.lbl_No12 = New System.Windows.Forms.Label
        Me.ln12 = New System.Windows.Forms.Label
        Me.lbl_Name11b = New System.Windows.Forms.Label
        Me.flag_11b = New System.Windows.Forms.PictureBox
        Me.ln70 = New System.Windows.Forms.Label
        Me.h6 = New System.Windows.Forms.Label
        Me.lbl_Name11a = New System.Windows.Forms.Label
        Me.flag_11a = New System.Windows.Forms.PictureBox
        Me.lbl_No11 = New System.Windows.Forms.Label
        Me.ln11 = New System.Windows.Forms.Label
        Me.lbl_Name10b = New System.Windows.Forms.Label
        Me.flag_10b = New System.Windows.Forms.PictureBox
        Me.lbl_Name10a = New System.Windows.Forms.Label
        Me.flag_10a = New System.Windows.Forms.PictureBox
        Me.lbl_No10 = New System.Windows.Forms.Label
        Me.ln10 = New System.Windows.Forms.Label
        Me.lbl_Name9b = New System.Windows.Forms.Label
        Me.flag_9b = New System.Windows.Forms.PictureBox
        Me.ln69 = New System.Windows.Forms.Label
        Me.h5 = New System.Windows.Forms.Label
        Me.lbl_Name9a = New System.Windows.Forms.Label
        Me.flag_9a = New System.Windows.Forms.PictureBox
        Me.lbl_No9 = New System.Windows.Forms.Label
        Me.ln9 = New System.Windows.Forms.Label
        Me.sc68 = New System.Windows.Forms.Label
        Me.lbl_Name68b = New System.Windows.Forms.Label
        Me.flag_68b = New System.Windows.Forms.PictureBox
        Me.lbl_Name68a = New System.Windows.Forms.Label
        Me.flag_68a = New System.Windows.Forms.PictureBox
        Me.sc67 = New System.Windows.Forms.Label
        Me.lbl_Name67b = New System.Windows.Forms.Label
        Me.flag_67b = New System.Windows.Forms.PictureBox
        Me.lbl_Name67a = New System.Windows.Forms.Label
        Me.flag_67a = New System.Windows.Forms.PictureBox
        Me.h34 = New System.Windows.Forms.Label
        Me.lbl_Name8b = New System.Windows.Forms.Label
        Me.flag_8b = New System.Windows.Forms.PictureBox
        Me.lbl_Name8a = New System.Windows.Forms.Label
        Me.flag_8a = New System.Windows.Forms.PictureBox
        Me.lbl_No8 = New System.Windows.Forms.Label
        Me.ln8 = New System.Windows.Forms.Label
        Me.lbl_Name7b = New System.Windows.Forms.Label
        Me.flag_7b = New System.Windows.Forms.PictureBox
        Me.ln68 = New System.Windows.Forms.Label
        Me.h4 = New System.Windows.Forms.Label
        Me.lbl_Name7a = New System.Windows.Forms.Label
        Me.flag_7a = New System.Windows.Forms.PictureBox
        Me.lbl_No7 = New System.Windows.Forms.Label
        Me.ln7 = New System.Windows.Forms.Label
        Me.lbl_Name6b = New System.Windows.Forms.Label
        Me.flag_6b = New System.Windows.Forms.PictureBox
        Me.lbl_Name6a = New System.Windows.Forms.Label
        Me.flag_6a = New System.Windows.Forms.PictureBox
        Me.lbl_No6 = New System.Windows.Forms.Label
        Me.ln6 = New System.Windows.Forms.Label
        Me.lbl_Name5b = New System.Windows.Forms.Label
        Me.flag_5b = New System.Windows.Forms.PictureBox
        Me.ln67 = New System.Windows.Forms.Label
        Me.h3 = New System.Windows.Forms.Label
        Me.lbl_Name5a = New System.Windows.Forms.Label
        Me.flag_5a = New System.Windows.Forms.PictureBox
        Me.lbl_No5 = New System.Windows.Forms.Label
        Me.ln5 = New System.Windows.Forms.Label
        Me.sc66 = New System.Windows.Forms.Label
        Me.lbl_Name66b = New System.Windows.Forms.Label
        Me.flag_66b = New System.Windows.Forms.PictureBox
        Me.lbl_Name66a = New System.Windows.Forms.Label
        Me.flag_66a = New System.Windows.Forms.PictureBox
        Me.sc65 = New System.Windows.Forms.Label
        Me.lbl_Name65b = New System.Windows.Forms.Label
        Me.flag_65b = New System.Windows.Forms.PictureBox
        Me.lbl_Name65a = New System.Windows.Forms.Label
        Me.flag_65a = New System.Windows.Forms.PictureBox
        Me.h33 = New System.Windows.Forms.Label
        Me.lbl_Name4b = New System.Windows.Forms.Label
        Me.flag_4b = New System.Windows.Forms.PictureBox
        Me.lbl_Name4a = New System.Windows.Forms.Label
        Me.flag_4a = New System.Windows.Forms.PictureBox
        Me.lbl_No4 = New System.Windows.Forms.Label
        Me.ln4 = New System.Windows.Forms.Label
        Me.lbl_Name3b = New System.Windows.Forms.Label
        Me.flag_3b = New System.Windows.Forms.PictureBox
        Me.ln66 = New System.Windows.Forms.Label
        Me.h2 = New System.Windows.Forms.Label
        Me.lbl_Name3a = New System.Windows.Forms.Label
        Me.flag_3a = New System.Windows.Forms.PictureBox
        Me.lbl_No3 = New System.Windows.Forms.Label
        Me.ln3 = New System.Windows.Forms.Label
        Me.lbl_Name2b = New System.Windows.Forms.Label
        Me.flag_2b = New System.Windows.Forms.PictureBox
        Me.lbl_Name2a = New System.Windows.Forms.Label
        Me.flag_2a = New System.Windows.Forms.PictureBox
        Me.lbl_No2 = New System.Windows.Forms.Label
        Me.ln2 = New System.Windows.Forms.Label
        Me.lbl_Name1b = New System.Windows.Forms.Label
        Me.flag_1b = New System.Windows.Forms.PictureBox
        Me.ln65 = New System.Windows.Forms.Label
        Me.h1 = New System.Windows.Forms.Label
        Me.lbl_Name1a = New System.Windows.Forms.Label
        Me.flag_1a = New System.Windows.Forms.PictureBox
        Me.lbl_No1 = New System.Windows.Forms.Label
        Me.ln1 = New System.Windows.Forms.Label
        Me.lbl_Winners = New System.Windows.Forms.Label
        Me.lbl_Finals = New System.Windows.Forms.Label
        Me.lbl_Semi = New System.Windows.Forms.Label
        Me.lbl_Quarter = New System.Windows.Forms.Label
        Me.lbl_Round3 = New System.Windows.Forms.Label
        Me.lbl_Round2 = New System.Windows.Forms.Label
        Me.lbl_Round1 = New System.Windows.Forms.Label
        Me.ln0 = New System.Windows.Forms.Label
        Me.Panel_Draws.SuspendLayout()
        CType(Me.flag_127b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_127a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_126b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_126a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_125b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_125a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_124b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_124a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_123b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_123a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_122b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_122a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_121b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_121a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_120b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_120a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_119b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_119a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_118b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_118a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_117b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_117a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_116b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_116a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_115b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_115a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_114b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_114a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_113b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_113a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_112b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_112a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_111b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_111a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_110b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_110a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_109b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_109a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_108b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_108a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_107b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_107a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_106b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_106a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_105b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_105a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_104b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_104a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_103b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_103a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_102b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_102a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_101b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_101a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_100b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_100a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_99b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_99a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_98b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_98a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_97b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_97a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_96b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_96a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_95b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_95a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_64b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_64a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_63b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_63a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_62b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_62a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_61b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_61a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_94b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_94a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_93b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_93a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_60b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_60a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_59b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_59a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_58b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_58a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_57b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_57a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_92b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_92a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_91b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_91a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_56b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_56a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_55b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_55a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_54b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_54a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_53b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_53a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_90b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_90a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_89b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_89a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_52b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_52a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_51b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_51a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_50b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_50a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_49b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_49a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_88b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_88a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_87b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_87a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_48b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_48a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_47b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_47a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_46b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_46a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_45b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_45a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_86b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_86a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_85b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_85a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_44b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_44a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_43b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_43a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_42b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_42a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_41b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_41a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_84b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_84a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_83b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_83a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_40b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_40a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_39b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_39a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_38b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_38a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_37b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_37a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_82b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_82a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_81b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_81a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_36b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_36a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_35b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_35a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_34b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_34a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_33b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_33a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_80b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_80a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_79b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_79a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_32b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_32a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_31b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_31a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_30b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_30a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_29b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_29a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_78b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_78a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_77b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_77a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_28b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_28a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_27b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_27a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_26b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_26a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_25b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_25a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_76b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_76a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_75b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_75a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_24b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_24a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_23b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_23a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_22b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_22a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_21b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_21a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_74b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_74a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_73b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_73a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_20b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_20a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_19b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_19a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_18b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_18a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
    End Sub
End Class
