Partial Class frmDrawSingle
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel_Draws = New System.Windows.Forms.Panel
        Me.sc80 = New System.Windows.Forms.Label
        Me.sc79 = New System.Windows.Forms.Label
        Me.sc78 = New System.Windows.Forms.Label
        Me.sc77 = New System.Windows.Forms.Label
        Me.sc76 = New System.Windows.Forms.Label
        Me.sc75 = New System.Windows.Forms.Label
        Me.sc74 = New System.Windows.Forms.Label
        Me.sc73 = New System.Windows.Forms.Label
        Me.sc72 = New System.Windows.Forms.Label
        Me.sc71 = New System.Windows.Forms.Label
        Me.sc70 = New System.Windows.Forms.Label
        Me.sc69 = New System.Windows.Forms.Label
        Me.sc68 = New System.Windows.Forms.Label
        Me.sc67 = New System.Windows.Forms.Label
        Me.sc66 = New System.Windows.Forms.Label
        Me.sc65 = New System.Windows.Forms.Label
        Me.sc104 = New System.Windows.Forms.Label
        Me.sc103 = New System.Windows.Forms.Label
        Me.sc102 = New System.Windows.Forms.Label
        Me.sc101 = New System.Windows.Forms.Label
        Me.sc100 = New System.Windows.Forms.Label
        Me.sc99 = New System.Windows.Forms.Label
        Me.sc98 = New System.Windows.Forms.Label
        Me.sc97 = New System.Windows.Forms.Label
        Me.sc116 = New System.Windows.Forms.Label
        Me.sc115 = New System.Windows.Forms.Label
        Me.sc114 = New System.Windows.Forms.Label
        Me.sc113 = New System.Windows.Forms.Label
        Me.sc122 = New System.Windows.Forms.Label
        Me.sc121 = New System.Windows.Forms.Label
        Me.sc127 = New System.Windows.Forms.Label
        Me.sc126 = New System.Windows.Forms.Label
        Me.sc125 = New System.Windows.Forms.Label
        Me.sc124 = New System.Windows.Forms.Label
        Me.sc123 = New System.Windows.Forms.Label
        Me.lbl_Name127 = New System.Windows.Forms.Label
        Me.flag_127 = New System.Windows.Forms.PictureBox
        Me.ln127 = New System.Windows.Forms.Label
        Me.lbl_Winners = New System.Windows.Forms.Label
        Me.lbl_Finals = New System.Windows.Forms.Label
        Me.h63 = New System.Windows.Forms.Label
        Me.lbl_Name126 = New System.Windows.Forms.Label
        Me.flag_126 = New System.Windows.Forms.PictureBox
        Me.ln126 = New System.Windows.Forms.Label
        Me.lbl_Name125 = New System.Windows.Forms.Label
        Me.flag_125 = New System.Windows.Forms.PictureBox
        Me.ln125 = New System.Windows.Forms.Label
        Me.h62 = New System.Windows.Forms.Label
        Me.lbl_Name124 = New System.Windows.Forms.Label
        Me.flag_124 = New System.Windows.Forms.PictureBox
        Me.ln124 = New System.Windows.Forms.Label
        Me.lbl_Name123 = New System.Windows.Forms.Label
        Me.flag_123 = New System.Windows.Forms.PictureBox
        Me.ln123 = New System.Windows.Forms.Label
        Me.lbl_Semi = New System.Windows.Forms.Label
        Me.h61 = New System.Windows.Forms.Label
        Me.lbl_Name122 = New System.Windows.Forms.Label
        Me.flag_122 = New System.Windows.Forms.PictureBox
        Me.ln122 = New System.Windows.Forms.Label
        Me.lbl_Name121 = New System.Windows.Forms.Label
        Me.flag_121 = New System.Windows.Forms.PictureBox
        Me.ln121 = New System.Windows.Forms.Label
        Me.lbl_space = New System.Windows.Forms.Label
        Me.sc120 = New System.Windows.Forms.Label
        Me.sc119 = New System.Windows.Forms.Label
        Me.sc112 = New System.Windows.Forms.Label
        Me.sc111 = New System.Windows.Forms.Label
        Me.sc110 = New System.Windows.Forms.Label
        Me.sc109 = New System.Windows.Forms.Label
        Me.sc96 = New System.Windows.Forms.Label
        Me.sc95 = New System.Windows.Forms.Label
        Me.sc94 = New System.Windows.Forms.Label
        Me.sc93 = New System.Windows.Forms.Label
        Me.sc92 = New System.Windows.Forms.Label
        Me.sc91 = New System.Windows.Forms.Label
        Me.sc90 = New System.Windows.Forms.Label
        Me.sc89 = New System.Windows.Forms.Label
        Me.h60 = New System.Windows.Forms.Label
        Me.lbl_Name120 = New System.Windows.Forms.Label
        Me.flag_120 = New System.Windows.Forms.PictureBox
        Me.ln120 = New System.Windows.Forms.Label
        Me.lbl_Name119 = New System.Windows.Forms.Label
        Me.flag_119 = New System.Windows.Forms.PictureBox
        Me.ln119 = New System.Windows.Forms.Label
        Me.h56 = New System.Windows.Forms.Label
        Me.lbl_Name112 = New System.Windows.Forms.Label
        Me.flag_112 = New System.Windows.Forms.PictureBox
        Me.ln112 = New System.Windows.Forms.Label
        Me.lbl_Name111 = New System.Windows.Forms.Label
        Me.flag_111 = New System.Windows.Forms.PictureBox
        Me.ln111 = New System.Windows.Forms.Label
        Me.h48 = New System.Windows.Forms.Label
        Me.lbl_Name96 = New System.Windows.Forms.Label
        Me.flag_96 = New System.Windows.Forms.PictureBox
        Me.ln96 = New System.Windows.Forms.Label
        Me.lbl_Name95 = New System.Windows.Forms.Label
        Me.flag_95 = New System.Windows.Forms.PictureBox
        Me.ln95 = New System.Windows.Forms.Label
        Me.h32 = New System.Windows.Forms.Label
        Me.lbl_Name64 = New System.Windows.Forms.Label
        Me.flag_64 = New System.Windows.Forms.PictureBox
        Me.lbl_No64 = New System.Windows.Forms.Label
        Me.ln64 = New System.Windows.Forms.Label
        Me.lbl_Name63 = New System.Windows.Forms.Label
        Me.flag_63 = New System.Windows.Forms.PictureBox
        Me.lbl_No63 = New System.Windows.Forms.Label
        Me.ln63 = New System.Windows.Forms.Label
        Me.h31 = New System.Windows.Forms.Label
        Me.lbl_Name62 = New System.Windows.Forms.Label
        Me.flag_62 = New System.Windows.Forms.PictureBox
        Me.lbl_No62 = New System.Windows.Forms.Label
        Me.ln62 = New System.Windows.Forms.Label
        Me.lbl_Name61 = New System.Windows.Forms.Label
        Me.flag_61 = New System.Windows.Forms.PictureBox
        Me.lbl_No61 = New System.Windows.Forms.Label
        Me.ln61 = New System.Windows.Forms.Label
        Me.h47 = New System.Windows.Forms.Label
        Me.lbl_Name94 = New System.Windows.Forms.Label
        Me.flag_94 = New System.Windows.Forms.PictureBox
        Me.ln94 = New System.Windows.Forms.Label
        Me.lbl_Name93 = New System.Windows.Forms.Label
        Me.flag_93 = New System.Windows.Forms.PictureBox
        Me.ln93 = New System.Windows.Forms.Label
        Me.h30 = New System.Windows.Forms.Label
        Me.lbl_Name60 = New System.Windows.Forms.Label
        Me.flag_60 = New System.Windows.Forms.PictureBox
        Me.lbl_No60 = New System.Windows.Forms.Label
        Me.ln60 = New System.Windows.Forms.Label
        Me.lbl_Name59 = New System.Windows.Forms.Label
        Me.flag_59 = New System.Windows.Forms.PictureBox
        Me.lbl_No59 = New System.Windows.Forms.Label
        Me.ln59 = New System.Windows.Forms.Label
        Me.h29 = New System.Windows.Forms.Label
        Me.lbl_Name58 = New System.Windows.Forms.Label
        Me.flag_58 = New System.Windows.Forms.PictureBox
        Me.lbl_No58 = New System.Windows.Forms.Label
        Me.ln58 = New System.Windows.Forms.Label
        Me.lbl_Name57 = New System.Windows.Forms.Label
        Me.flag_57 = New System.Windows.Forms.PictureBox
        Me.lbl_No57 = New System.Windows.Forms.Label
        Me.ln57 = New System.Windows.Forms.Label
        Me.h55 = New System.Windows.Forms.Label
        Me.lbl_Name110 = New System.Windows.Forms.Label
        Me.flag_110 = New System.Windows.Forms.PictureBox
        Me.ln110 = New System.Windows.Forms.Label
        Me.lbl_Name109 = New System.Windows.Forms.Label
        Me.flag_109 = New System.Windows.Forms.PictureBox
        Me.ln109 = New System.Windows.Forms.Label
        Me.h46 = New System.Windows.Forms.Label
        Me.lbl_Name92 = New System.Windows.Forms.Label
        Me.flag_92 = New System.Windows.Forms.PictureBox
        Me.ln92 = New System.Windows.Forms.Label
        Me.lbl_Name91 = New System.Windows.Forms.Label
        Me.flag_91 = New System.Windows.Forms.PictureBox
        Me.ln91 = New System.Windows.Forms.Label
        Me.h28 = New System.Windows.Forms.Label
        Me.lbl_Name56 = New System.Windows.Forms.Label
        Me.flag_56 = New System.Windows.Forms.PictureBox
        Me.lbl_No56 = New System.Windows.Forms.Label
        Me.ln56 = New System.Windows.Forms.Label
        Me.lbl_Name55 = New System.Windows.Forms.Label
        Me.flag_55 = New System.Windows.Forms.PictureBox
        Me.lbl_No55 = New System.Windows.Forms.Label
        Me.ln55 = New System.Windows.Forms.Label
        Me.h27 = New System.Windows.Forms.Label
        Me.lbl_Name54 = New System.Windows.Forms.Label
        Me.flag_54 = New System.Windows.Forms.PictureBox
        Me.lbl_No54 = New System.Windows.Forms.Label
        Me.ln54 = New System.Windows.Forms.Label
        Me.lbl_Name53 = New System.Windows.Forms.Label
        Me.flag_53 = New System.Windows.Forms.PictureBox
        Me.lbl_No53 = New System.Windows.Forms.Label
        Me.ln53 = New System.Windows.Forms.Label
        Me.h45 = New System.Windows.Forms.Label
        Me.lbl_Name90 = New System.Windows.Forms.Label
        Me.flag_90 = New System.Windows.Forms.PictureBox
        Me.ln90 = New System.Windows.Forms.Label
        Me.lbl_Name89 = New System.Windows.Forms.Label
        Me.flag_89 = New System.Windows.Forms.PictureBox
        Me.ln89 = New System.Windows.Forms.Label
        Me.h26 = New System.Windows.Forms.Label
        Me.lbl_Name52 = New System.Windows.Forms.Label
        Me.flag_52 = New System.Windows.Forms.PictureBox
        Me.lbl_No52 = New System.Windows.Forms.Label
        Me.ln52 = New System.Windows.Forms.Label
        Me.lbl_Name51 = New System.Windows.Forms.Label
        Me.flag_51 = New System.Windows.Forms.PictureBox
        Me.lbl_No51 = New System.Windows.Forms.Label
        Me.ln51 = New System.Windows.Forms.Label
        Me.h25 = New System.Windows.Forms.Label
        Me.lbl_Name50 = New System.Windows.Forms.Label
        Me.flag_50 = New System.Windows.Forms.PictureBox
        Me.lbl_No50 = New System.Windows.Forms.Label
        Me.ln50 = New System.Windows.Forms.Label
        Me.lbl_Name49 = New System.Windows.Forms.Label
        Me.flag_49 = New System.Windows.Forms.PictureBox
        Me.lbl_No49 = New System.Windows.Forms.Label
        Me.ln49 = New System.Windows.Forms.Label
        Me.sc118 = New System.Windows.Forms.Label
        Me.sc117 = New System.Windows.Forms.Label
        Me.sc108 = New System.Windows.Forms.Label
        Me.sc107 = New System.Windows.Forms.Label
        Me.sc106 = New System.Windows.Forms.Label
        Me.sc105 = New System.Windows.Forms.Label
        Me.sc88 = New System.Windows.Forms.Label
        Me.sc87 = New System.Windows.Forms.Label
        Me.sc86 = New System.Windows.Forms.Label
        Me.sc85 = New System.Windows.Forms.Label
        Me.sc84 = New System.Windows.Forms.Label
        Me.sc83 = New System.Windows.Forms.Label
        Me.sc82 = New System.Windows.Forms.Label
        Me.sc81 = New System.Windows.Forms.Label
        Me.h59 = New System.Windows.Forms.Label
        Me.lbl_Name118 = New System.Windows.Forms.Label
        Me.flag_118 = New System.Windows.Forms.PictureBox
        Me.ln118 = New System.Windows.Forms.Label
        Me.lbl_Name117 = New System.Windows.Forms.Label
        Me.flag_117 = New System.Windows.Forms.PictureBox
        Me.ln117 = New System.Windows.Forms.Label
        Me.h54 = New System.Windows.Forms.Label
        Me.lbl_Name108 = New System.Windows.Forms.Label
        Me.flag_108 = New System.Windows.Forms.PictureBox
        Me.ln108 = New System.Windows.Forms.Label
        Me.lbl_Name107 = New System.Windows.Forms.Label
        Me.flag_107 = New System.Windows.Forms.PictureBox
        Me.ln107 = New System.Windows.Forms.Label
        Me.h44 = New System.Windows.Forms.Label
        Me.lbl_Name88 = New System.Windows.Forms.Label
        Me.flag_88 = New System.Windows.Forms.PictureBox
        Me.ln88 = New System.Windows.Forms.Label
        Me.lbl_Name87 = New System.Windows.Forms.Label
        Me.flag_87 = New System.Windows.Forms.PictureBox
        Me.ln87 = New System.Windows.Forms.Label
        Me.h24 = New System.Windows.Forms.Label
        Me.lbl_Name48 = New System.Windows.Forms.Label
        Me.flag_48 = New System.Windows.Forms.PictureBox
        Me.lbl_No48 = New System.Windows.Forms.Label
        Me.ln48 = New System.Windows.Forms.Label
        Me.lbl_Name47 = New System.Windows.Forms.Label
        Me.flag_47 = New System.Windows.Forms.PictureBox
        Me.lbl_No47 = New System.Windows.Forms.Label
        Me.ln47 = New System.Windows.Forms.Label
        Me.h23 = New System.Windows.Forms.Label
        Me.lbl_Name46 = New System.Windows.Forms.Label
        Me.flag_46 = New System.Windows.Forms.PictureBox
        Me.lbl_No46 = New System.Windows.Forms.Label
        Me.ln46 = New System.Windows.Forms.Label
        Me.lbl_Name45 = New System.Windows.Forms.Label
        Me.flag_45 = New System.Windows.Forms.PictureBox
        Me.lbl_No45 = New System.Windows.Forms.Label
        Me.ln45 = New System.Windows.Forms.Label
        Me.h43 = New System.Windows.Forms.Label
        Me.lbl_Name86 = New System.Windows.Forms.Label
        Me.flag_86 = New System.Windows.Forms.PictureBox
        Me.ln86 = New System.Windows.Forms.Label
        Me.lbl_Name85 = New System.Windows.Forms.Label
        Me.flag_85 = New System.Windows.Forms.PictureBox
        Me.ln85 = New System.Windows.Forms.Label
        Me.h22 = New System.Windows.Forms.Label
        Me.lbl_Name44 = New System.Windows.Forms.Label
        Me.flag_44 = New System.Windows.Forms.PictureBox
        Me.lbl_No44 = New System.Windows.Forms.Label
        Me.ln44 = New System.Windows.Forms.Label
        Me.lbl_Name43 = New System.Windows.Forms.Label
        Me.flag_43 = New System.Windows.Forms.PictureBox
        Me.lbl_No43 = New System.Windows.Forms.Label
        Me.ln43 = New System.Windows.Forms.Label
        Me.h21 = New System.Windows.Forms.Label
        Me.lbl_Name42 = New System.Windows.Forms.Label
        Me.flag_42 = New System.Windows.Forms.PictureBox
        Me.lbl_No42 = New System.Windows.Forms.Label
        Me.ln42 = New System.Windows.Forms.Label
        Me.lbl_Name41 = New System.Windows.Forms.Label
        Me.flag_41 = New System.Windows.Forms.PictureBox
        Me.lbl_No41 = New System.Windows.Forms.Label
        Me.ln41 = New System.Windows.Forms.Label
        Me.h53 = New System.Windows.Forms.Label
        Me.lbl_Name106 = New System.Windows.Forms.Label
        Me.flag_106 = New System.Windows.Forms.PictureBox
        Me.ln106 = New System.Windows.Forms.Label
        Me.lbl_Name105 = New System.Windows.Forms.Label
        Me.flag_105 = New System.Windows.Forms.PictureBox
        Me.ln105 = New System.Windows.Forms.Label
        Me.h42 = New System.Windows.Forms.Label
        Me.lbl_Name84 = New System.Windows.Forms.Label
        Me.flag_84 = New System.Windows.Forms.PictureBox
        Me.ln84 = New System.Windows.Forms.Label
        Me.lbl_Name83 = New System.Windows.Forms.Label
        Me.flag_83 = New System.Windows.Forms.PictureBox
        Me.ln83 = New System.Windows.Forms.Label
        Me.h20 = New System.Windows.Forms.Label
        Me.lbl_Name40 = New System.Windows.Forms.Label
        Me.flag_40 = New System.Windows.Forms.PictureBox
        Me.lbl_No40 = New System.Windows.Forms.Label
        Me.ln40 = New System.Windows.Forms.Label
        Me.lbl_Name39 = New System.Windows.Forms.Label
        Me.flag_39 = New System.Windows.Forms.PictureBox
        Me.lbl_No39 = New System.Windows.Forms.Label
        Me.ln39 = New System.Windows.Forms.Label
        Me.h19 = New System.Windows.Forms.Label
        Me.lbl_Name38 = New System.Windows.Forms.Label
        Me.flag_38 = New System.Windows.Forms.PictureBox
        Me.lbl_No38 = New System.Windows.Forms.Label
        Me.ln38 = New System.Windows.Forms.Label
        Me.lbl_Name37 = New System.Windows.Forms.Label
        Me.flag_37 = New System.Windows.Forms.PictureBox
        Me.lbl_No37 = New System.Windows.Forms.Label
        Me.ln37 = New System.Windows.Forms.Label
        Me.h41 = New System.Windows.Forms.Label
        Me.lbl_Name82 = New System.Windows.Forms.Label
        Me.flag_82 = New System.Windows.Forms.PictureBox
        Me.ln82 = New System.Windows.Forms.Label
        Me.lbl_Name81 = New System.Windows.Forms.Label
        Me.flag_81 = New System.Windows.Forms.PictureBox
        Me.ln81 = New System.Windows.Forms.Label
        Me.h18 = New System.Windows.Forms.Label
        Me.lbl_Name36 = New System.Windows.Forms.Label
        Me.flag_36 = New System.Windows.Forms.PictureBox
        Me.lbl_No36 = New System.Windows.Forms.Label
        Me.ln36 = New System.Windows.Forms.Label
        Me.lbl_Name35 = New System.Windows.Forms.Label
        Me.flag_35 = New System.Windows.Forms.PictureBox
        Me.lbl_No35 = New System.Windows.Forms.Label
        Me.ln35 = New System.Windows.Forms.Label
        Me.h17 = New System.Windows.Forms.Label
        Me.lbl_Name34 = New System.Windows.Forms.Label
        Me.flag_34 = New System.Windows.Forms.PictureBox
        Me.lbl_No34 = New System.Windows.Forms.Label
        Me.ln34 = New System.Windows.Forms.Label
        Me.lbl_Name33 = New System.Windows.Forms.Label
        Me.flag_33 = New System.Windows.Forms.PictureBox
        Me.lbl_No33 = New System.Windows.Forms.Label
        Me.ln33 = New System.Windows.Forms.Label
        Me.h58 = New System.Windows.Forms.Label
        Me.lbl_Name116 = New System.Windows.Forms.Label
        Me.flag_116 = New System.Windows.Forms.PictureBox
        Me.ln116 = New System.Windows.Forms.Label
        Me.lbl_Name115 = New System.Windows.Forms.Label
        Me.flag_115 = New System.Windows.Forms.PictureBox
        Me.ln115 = New System.Windows.Forms.Label
        Me.h52 = New System.Windows.Forms.Label
        Me.lbl_Name104 = New System.Windows.Forms.Label
        Me.flag_104 = New System.Windows.Forms.PictureBox
        Me.ln104 = New System.Windows.Forms.Label
        Me.lbl_Name103 = New System.Windows.Forms.Label
        Me.flag_103 = New System.Windows.Forms.PictureBox
        Me.ln103 = New System.Windows.Forms.Label
        Me.h40 = New System.Windows.Forms.Label
        Me.lbl_Name80 = New System.Windows.Forms.Label
        Me.flag_80 = New System.Windows.Forms.PictureBox
        Me.ln80 = New System.Windows.Forms.Label
        Me.lbl_Name79 = New System.Windows.Forms.Label
        Me.flag_79 = New System.Windows.Forms.PictureBox
        Me.ln79 = New System.Windows.Forms.Label
        Me.h16 = New System.Windows.Forms.Label
        Me.lbl_Name32 = New System.Windows.Forms.Label
        Me.flag_32 = New System.Windows.Forms.PictureBox
        Me.lbl_No32 = New System.Windows.Forms.Label
        Me.ln32 = New System.Windows.Forms.Label
        Me.lbl_Name31 = New System.Windows.Forms.Label
        Me.flag_31 = New System.Windows.Forms.PictureBox
        Me.lbl_No31 = New System.Windows.Forms.Label
        Me.ln31 = New System.Windows.Forms.Label
        Me.h15 = New System.Windows.Forms.Label
        Me.lbl_Name30 = New System.Windows.Forms.Label
        Me.flag_30 = New System.Windows.Forms.PictureBox
        Me.lbl_No30 = New System.Windows.Forms.Label
        Me.ln30 = New System.Windows.Forms.Label
        Me.lbl_Name29 = New System.Windows.Forms.Label
        Me.flag_29 = New System.Windows.Forms.PictureBox
        Me.lbl_No29 = New System.Windows.Forms.Label
        Me.ln29 = New System.Windows.Forms.Label
        Me.h39 = New System.Windows.Forms.Label
        Me.lbl_Name78 = New System.Windows.Forms.Label
        Me.flag_78 = New System.Windows.Forms.PictureBox
        Me.ln78 = New System.Windows.Forms.Label
        Me.lbl_Name77 = New System.Windows.Forms.Label
        Me.flag_77 = New System.Windows.Forms.PictureBox
        Me.ln77 = New System.Windows.Forms.Label
        Me.h14 = New System.Windows.Forms.Label
        Me.lbl_Name28 = New System.Windows.Forms.Label
        Me.flag_28 = New System.Windows.Forms.PictureBox
        Me.lbl_No28 = New System.Windows.Forms.Label
        Me.ln28 = New System.Windows.Forms.Label
        Me.lbl_Name27 = New System.Windows.Forms.Label
        Me.flag_27 = New System.Windows.Forms.PictureBox
        Me.lbl_No27 = New System.Windows.Forms.Label
        Me.ln27 = New System.Windows.Forms.Label
        Me.h13 = New System.Windows.Forms.Label
        Me.lbl_Name26 = New System.Windows.Forms.Label
        Me.flag_26 = New System.Windows.Forms.PictureBox
        Me.lbl_No26 = New System.Windows.Forms.Label
        Me.ln26 = New System.Windows.Forms.Label
        Me.lbl_Name25 = New System.Windows.Forms.Label
        Me.flag_25 = New System.Windows.Forms.PictureBox
        Me.lbl_No25 = New System.Windows.Forms.Label
        Me.ln25 = New System.Windows.Forms.Label
        Me.h51 = New System.Windows.Forms.Label
        Me.lbl_Name102 = New System.Windows.Forms.Label
        Me.flag_102 = New System.Windows.Forms.PictureBox
        Me.ln102 = New System.Windows.Forms.Label
        Me.lbl_Name101 = New System.Windows.Forms.Label
        Me.flag_101 = New System.Windows.Forms.PictureBox
        Me.ln101 = New System.Windows.Forms.Label
        Me.h38 = New System.Windows.Forms.Label
        Me.lbl_Name76 = New System.Windows.Forms.Label
        Me.flag_76 = New System.Windows.Forms.PictureBox
        Me.ln76 = New System.Windows.Forms.Label
        Me.lbl_Name75 = New System.Windows.Forms.Label
        Me.flag_75 = New System.Windows.Forms.PictureBox
        Me.ln75 = New System.Windows.Forms.Label
        Me.h12 = New System.Windows.Forms.Label
        Me.lbl_Name24 = New System.Windows.Forms.Label
        Me.flag_24 = New System.Windows.Forms.PictureBox
        Me.lbl_No24 = New System.Windows.Forms.Label
        Me.ln24 = New System.Windows.Forms.Label
        Me.lbl_Name23 = New System.Windows.Forms.Label
        Me.flag_23 = New System.Windows.Forms.PictureBox
        Me.lbl_No23 = New System.Windows.Forms.Label
        Me.ln23 = New System.Windows.Forms.Label
        Me.h11 = New System.Windows.Forms.Label
        Me.lbl_Name22 = New System.Windows.Forms.Label
        Me.flag_22 = New System.Windows.Forms.PictureBox
        Me.lbl_No22 = New System.Windows.Forms.Label
        Me.ln22 = New System.Windows.Forms.Label
        Me.lbl_Name21 = New System.Windows.Forms.Label
        Me.flag_21 = New System.Windows.Forms.PictureBox
        Me.lbl_No21 = New System.Windows.Forms.Label
        Me.ln21 = New System.Windows.Forms.Label
        Me.h37 = New System.Windows.Forms.Label
        Me.lbl_Name74 = New System.Windows.Forms.Label
        Me.flag_74 = New System.Windows.Forms.PictureBox
        Me.ln74 = New System.Windows.Forms.Label
        Me.lbl_Name73 = New System.Windows.Forms.Label
        Me.flag_73 = New System.Windows.Forms.PictureBox
        Me.ln73 = New System.Windows.Forms.Label
        Me.h10 = New System.Windows.Forms.Label
        Me.lbl_Name20 = New System.Windows.Forms.Label
        Me.flag_20 = New System.Windows.Forms.PictureBox
        Me.lbl_No20 = New System.Windows.Forms.Label
        Me.ln20 = New System.Windows.Forms.Label
        Me.lbl_Name19 = New System.Windows.Forms.Label
        Me.flag_19 = New System.Windows.Forms.PictureBox
        Me.lbl_No19 = New System.Windows.Forms.Label
        Me.ln19 = New System.Windows.Forms.Label
        Me.h9 = New System.Windows.Forms.Label
        Me.lbl_Name18 = New System.Windows.Forms.Label
        Me.flag_18 = New System.Windows.Forms.PictureBox
        Me.lbl_No18 = New System.Windows.Forms.Label
        Me.ln18 = New System.Windows.Forms.Label
        Me.lbl_Name17 = New System.Windows.Forms.Label
        Me.flag_17 = New System.Windows.Forms.PictureBox
        Me.lbl_No17 = New System.Windows.Forms.Label
        Me.ln17 = New System.Windows.Forms.Label
        Me.lbl_Quarter = New System.Windows.Forms.Label
        Me.h57 = New System.Windows.Forms.Label
        Me.lbl_Name114 = New System.Windows.Forms.Label
        Me.flag_114 = New System.Windows.Forms.PictureBox
        Me.ln114 = New System.Windows.Forms.Label
        Me.lbl_Name113 = New System.Windows.Forms.Label
        Me.flag_113 = New System.Windows.Forms.PictureBox
        Me.ln113 = New System.Windows.Forms.Label
        Me.h50 = New System.Windows.Forms.Label
        Me.lbl_Name100 = New System.Windows.Forms.Label
        Me.flag_100 = New System.Windows.Forms.PictureBox
        Me.ln100 = New System.Windows.Forms.Label
        Me.lbl_Name99 = New System.Windows.Forms.Label
        Me.flag_99 = New System.Windows.Forms.PictureBox
        Me.ln99 = New System.Windows.Forms.Label
        Me.h36 = New System.Windows.Forms.Label
        Me.lbl_Name72 = New System.Windows.Forms.Label
        Me.flag_72 = New System.Windows.Forms.PictureBox
        Me.ln72 = New System.Windows.Forms.Label
        Me.lbl_Name71 = New System.Windows.Forms.Label
        Me.flag_71 = New System.Windows.Forms.PictureBox
        Me.ln71 = New System.Windows.Forms.Label
        Me.h8 = New System.Windows.Forms.Label
        Me.lbl_Name16 = New System.Windows.Forms.Label
        Me.flag_16 = New System.Windows.Forms.PictureBox
        Me.lbl_No16 = New System.Windows.Forms.Label
        Me.ln16 = New System.Windows.Forms.Label
        Me.lbl_Name15 = New System.Windows.Forms.Label
        Me.flag_15 = New System.Windows.Forms.PictureBox
        Me.lbl_No15 = New System.Windows.Forms.Label
        Me.ln15 = New System.Windows.Forms.Label
        Me.h7 = New System.Windows.Forms.Label
        Me.lbl_Name14 = New System.Windows.Forms.Label
        Me.flag_14 = New System.Windows.Forms.PictureBox
        Me.lbl_No14 = New System.Windows.Forms.Label
        Me.ln14 = New System.Windows.Forms.Label
        Me.lbl_Name13 = New System.Windows.Forms.Label
        Me.flag_13 = New System.Windows.Forms.PictureBox
        Me.lbl_No13 = New System.Windows.Forms.Label
        Me.ln13 = New System.Windows.Forms.Label
        Me.h35 = New System.Windows.Forms.Label
        Me.lbl_Name70 = New System.Windows.Forms.Label
        Me.flag_70 = New System.Windows.Forms.PictureBox
        Me.ln70 = New System.Windows.Forms.Label
        Me.lbl_Name69 = New System.Windows.Forms.Label
        Me.flag_69 = New System.Windows.Forms.PictureBox
        Me.ln69 = New System.Windows.Forms.Label
        Me.h6 = New System.Windows.Forms.Label
        Me.lbl_Name12 = New System.Windows.Forms.Label
        Me.flag_12 = New System.Windows.Forms.PictureBox
        Me.lbl_No12 = New System.Windows.Forms.Label
        Me.ln12 = New System.Windows.Forms.Label
        Me.lbl_Name11 = New System.Windows.Forms.Label
        Me.flag_11 = New System.Windows.Forms.PictureBox
        Me.lbl_No11 = New System.Windows.Forms.Label
        Me.ln11 = New System.Windows.Forms.Label
        Me.h5 = New System.Windows.Forms.Label
        Me.lbl_Name10 = New System.Windows.Forms.Label
        Me.flag_10 = New System.Windows.Forms.PictureBox
        Me.lbl_No10 = New System.Windows.Forms.Label
        Me.ln10 = New System.Windows.Forms.Label
        Me.lbl_Name9 = New System.Windows.Forms.Label
        Me.flag_9 = New System.Windows.Forms.PictureBox
        Me.lbl_No9 = New System.Windows.Forms.Label
        Me.ln9 = New System.Windows.Forms.Label
        Me.lbl_Round3 = New System.Windows.Forms.Label
        Me.h49 = New System.Windows.Forms.Label
        Me.lbl_Name98 = New System.Windows.Forms.Label
        Me.flag_98 = New System.Windows.Forms.PictureBox
        Me.ln98 = New System.Windows.Forms.Label
        Me.lbl_Name97 = New System.Windows.Forms.Label
        Me.flag_97 = New System.Windows.Forms.PictureBox
        Me.ln97 = New System.Windows.Forms.Label
        Me.h34 = New System.Windows.Forms.Label
        Me.lbl_Name68 = New System.Windows.Forms.Label
        Me.flag_68 = New System.Windows.Forms.PictureBox
        Me.ln68 = New System.Windows.Forms.Label
        Me.lbl_Name67 = New System.Windows.Forms.Label
        Me.flag_67 = New System.Windows.Forms.PictureBox
        Me.ln67 = New System.Windows.Forms.Label
        Me.h4 = New System.Windows.Forms.Label
        Me.lbl_Name8 = New System.Windows.Forms.Label
        Me.flag_8 = New System.Windows.Forms.PictureBox
        Me.lbl_No8 = New System.Windows.Forms.Label
        Me.ln8 = New System.Windows.Forms.Label
        Me.lbl_Name7 = New System.Windows.Forms.Label
        Me.flag_7 = New System.Windows.Forms.PictureBox
        Me.lbl_No7 = New System.Windows.Forms.Label
        Me.ln7 = New System.Windows.Forms.Label
        Me.h3 = New System.Windows.Forms.Label
        Me.lbl_Name6 = New System.Windows.Forms.Label
        Me.flag_6 = New System.Windows.Forms.PictureBox
        Me.lbl_No6 = New System.Windows.Forms.Label
        Me.ln6 = New System.Windows.Forms.Label
        Me.lbl_Name5 = New System.Windows.Forms.Label
        Me.flag_5 = New System.Windows.Forms.PictureBox
        Me.lbl_No5 = New System.Windows.Forms.Label
        Me.ln5 = New System.Windows.Forms.Label
        Me.lbl_Round2 = New System.Windows.Forms.Label
        Me.h33 = New System.Windows.Forms.Label
        Me.lbl_Name66 = New System.Windows.Forms.Label
        Me.flag_66 = New System.Windows.Forms.PictureBox
        Me.ln66 = New System.Windows.Forms.Label
        Me.lbl_Name65 = New System.Windows.Forms.Label
        Me.flag_65 = New System.Windows.Forms.PictureBox
        Me.ln65 = New System.Windows.Forms.Label
        Me.h2 = New System.Windows.Forms.Label
        Me.lbl_Name4 = New System.Windows.Forms.Label
        Me.flag_4 = New System.Windows.Forms.PictureBox
        Me.lbl_No4 = New System.Windows.Forms.Label
        Me.ln4 = New System.Windows.Forms.Label
        Me.lbl_Name3 = New System.Windows.Forms.Label
        Me.flag_3 = New System.Windows.Forms.PictureBox
        Me.lbl_No3 = New System.Windows.Forms.Label
        Me.ln3 = New System.Windows.Forms.Label
        Me.h1 = New System.Windows.Forms.Label
        Me.lbl_Name2 = New System.Windows.Forms.Label
        Me.flag_2 = New System.Windows.Forms.PictureBox
        Me.lbl_No2 = New System.Windows.Forms.Label
        Me.ln2 = New System.Windows.Forms.Label
        Me.lbl_Name1 = New System.Windows.Forms.Label
        Me.flag_1 = New System.Windows.Forms.PictureBox
        Me.lbl_No1 = New System.Windows.Forms.Label
        Me.ln1 = New System.Windows.Forms.Label
        Me.lbl_Round1 = New System.Windows.Forms.Label
        Me.ln0 = New System.Windows.Forms.Label
        Me.Panel_Draws.SuspendLayout()
        CType(Me.flag_127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel_Draws
        '
        Me.Panel_Draws.AutoScroll = True
        Me.Panel_Draws.BackColor = System.Drawing.Color.White
        Me.Panel_Draws.Controls.Add(Me.sc80)
        Me.Panel_Draws.Controls.Add(Me.sc79)
        Me.Panel_Draws.Controls.Add(Me.sc78)
        Me.Panel_Draws.Controls.Add(Me.sc77)
        Me.Panel_Draws.Controls.Add(Me.sc76)
        Me.Panel_Draws.Controls.Add(Me.sc75)
        Me.Panel_Draws.Controls.Add(Me.sc74)
        Me.Panel_Draws.Controls.Add(Me.sc73)
        Me.Panel_Draws.Controls.Add(Me.sc72)
        Me.Panel_Draws.Controls.Add(Me.sc71)
        Me.Panel_Draws.Controls.Add(Me.sc70)
        Me.Panel_Draws.Controls.Add(Me.sc69)
        Me.Panel_Draws.Controls.Add(Me.sc68)
        Me.Panel_Draws.Controls.Add(Me.sc67)
        Me.Panel_Draws.Controls.Add(Me.sc66)
        Me.Panel_Draws.Controls.Add(Me.sc65)
        Me.Panel_Draws.Controls.Add(Me.sc104)
        Me.Panel_Draws.Controls.Add(Me.sc103)
        Me.Panel_Draws.Controls.Add(Me.sc102)
        Me.Panel_Draws.Controls.Add(Me.sc101)
        Me.Panel_Draws.Controls.Add(Me.sc100)
        Me.Panel_Draws.Controls.Add(Me.sc99)
        Me.Panel_Draws.Controls.Add(Me.sc98)
        Me.Panel_Draws.Controls.Add(Me.sc97)
        Me.Panel_Draws.Controls.Add(Me.sc116)
        Me.Panel_Draws.Controls.Add(Me.sc115)
        Me.Panel_Draws.Controls.Add(Me.sc114)
        Me.Panel_Draws.Controls.Add(Me.sc113)
        Me.Panel_Draws.Controls.Add(Me.sc122)
        Me.Panel_Draws.Controls.Add(Me.sc121)
        Me.Panel_Draws.Controls.Add(Me.sc127)
        Me.Panel_Draws.Controls.Add(Me.sc126)
        Me.Panel_Draws.Controls.Add(Me.sc125)
        Me.Panel_Draws.Controls.Add(Me.sc124)
        Me.Panel_Draws.Controls.Add(Me.sc123)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name127)
        Me.Panel_Draws.Controls.Add(Me.flag_127)
        Me.Panel_Draws.Controls.Add(Me.ln127)
        Me.Panel_Draws.Controls.Add(Me.lbl_Winners)
        Me.Panel_Draws.Controls.Add(Me.lbl_Finals)
        Me.Panel_Draws.Controls.Add(Me.h63)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name126)
        Me.Panel_Draws.Controls.Add(Me.flag_126)
        Me.Panel_Draws.Controls.Add(Me.ln126)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name125)
        Me.Panel_Draws.Controls.Add(Me.flag_125)
        Me.Panel_Draws.Controls.Add(Me.ln125)
        Me.Panel_Draws.Controls.Add(Me.h62)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name124)
        Me.Panel_Draws.Controls.Add(Me.flag_124)
        Me.Panel_Draws.Controls.Add(Me.ln124)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name123)
        Me.Panel_Draws.Controls.Add(Me.flag_123)
        Me.Panel_Draws.Controls.Add(Me.ln123)
        Me.Panel_Draws.Controls.Add(Me.lbl_Semi)
        Me.Panel_Draws.Controls.Add(Me.h61)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name122)
        Me.Panel_Draws.Controls.Add(Me.flag_122)
        Me.Panel_Draws.Controls.Add(Me.ln122)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name121)
        Me.Panel_Draws.Controls.Add(Me.flag_121)
        Me.Panel_Draws.Controls.Add(Me.ln121)
        Me.Panel_Draws.Controls.Add(Me.lbl_space)
        Me.Panel_Draws.Controls.Add(Me.sc120)
        Me.Panel_Draws.Controls.Add(Me.sc119)
        Me.Panel_Draws.Controls.Add(Me.sc112)
        Me.Panel_Draws.Controls.Add(Me.sc111)
        Me.Panel_Draws.Controls.Add(Me.sc110)
        Me.Panel_Draws.Controls.Add(Me.sc109)
        Me.Panel_Draws.Controls.Add(Me.sc96)
        Me.Panel_Draws.Controls.Add(Me.sc95)
        Me.Panel_Draws.Controls.Add(Me.sc94)
        Me.Panel_Draws.Controls.Add(Me.sc93)
        Me.Panel_Draws.Controls.Add(Me.sc92)
        Me.Panel_Draws.Controls.Add(Me.sc91)
        Me.Panel_Draws.Controls.Add(Me.sc90)
        Me.Panel_Draws.Controls.Add(Me.sc89)
        Me.Panel_Draws.Controls.Add(Me.h60)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name120)
        Me.Panel_Draws.Controls.Add(Me.flag_120)
        Me.Panel_Draws.Controls.Add(Me.ln120)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name119)
        Me.Panel_Draws.Controls.Add(Me.flag_119)
        Me.Panel_Draws.Controls.Add(Me.ln119)
        Me.Panel_Draws.Controls.Add(Me.h56)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name112)
        Me.Panel_Draws.Controls.Add(Me.flag_112)
        Me.Panel_Draws.Controls.Add(Me.ln112)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name111)
        Me.Panel_Draws.Controls.Add(Me.flag_111)
        Me.Panel_Draws.Controls.Add(Me.ln111)
        Me.Panel_Draws.Controls.Add(Me.h48)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name96)
        Me.Panel_Draws.Controls.Add(Me.flag_96)
        Me.Panel_Draws.Controls.Add(Me.ln96)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name95)
        Me.Panel_Draws.Controls.Add(Me.flag_95)
        Me.Panel_Draws.Controls.Add(Me.ln95)
        Me.Panel_Draws.Controls.Add(Me.h32)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name64)
        Me.Panel_Draws.Controls.Add(Me.flag_64)
        Me.Panel_Draws.Controls.Add(Me.lbl_No64)
        Me.Panel_Draws.Controls.Add(Me.ln64)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name63)
        Me.Panel_Draws.Controls.Add(Me.flag_63)
        Me.Panel_Draws.Controls.Add(Me.lbl_No63)
        Me.Panel_Draws.Controls.Add(Me.ln63)
        Me.Panel_Draws.Controls.Add(Me.h31)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name62)
        Me.Panel_Draws.Controls.Add(Me.flag_62)
        Me.Panel_Draws.Controls.Add(Me.lbl_No62)
        Me.Panel_Draws.Controls.Add(Me.ln62)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name61)
        Me.Panel_Draws.Controls.Add(Me.flag_61)
        Me.Panel_Draws.Controls.Add(Me.lbl_No61)
        Me.Panel_Draws.Controls.Add(Me.ln61)
        Me.Panel_Draws.Controls.Add(Me.h47)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name94)
        Me.Panel_Draws.Controls.Add(Me.flag_94)
        Me.Panel_Draws.Controls.Add(Me.ln94)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name93)
        Me.Panel_Draws.Controls.Add(Me.flag_93)
        Me.Panel_Draws.Controls.Add(Me.ln93)
        Me.Panel_Draws.Controls.Add(Me.h30)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name60)
        Me.Panel_Draws.Controls.Add(Me.flag_60)
        Me.Panel_Draws.Controls.Add(Me.lbl_No60)
        Me.Panel_Draws.Controls.Add(Me.ln60)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name59)
        Me.Panel_Draws.Controls.Add(Me.flag_59)
        Me.Panel_Draws.Controls.Add(Me.lbl_No59)
        Me.Panel_Draws.Controls.Add(Me.ln59)
        Me.Panel_Draws.Controls.Add(Me.h29)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name58)
        Me.Panel_Draws.Controls.Add(Me.flag_58)
        Me.Panel_Draws.Controls.Add(Me.lbl_No58)
        Me.Panel_Draws.Controls.Add(Me.ln58)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name57)
        Me.Panel_Draws.Controls.Add(Me.flag_57)
        Me.Panel_Draws.Controls.Add(Me.lbl_No57)
        Me.Panel_Draws.Controls.Add(Me.ln57)
        Me.Panel_Draws.Controls.Add(Me.h55)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name110)
        Me.Panel_Draws.Controls.Add(Me.flag_110)
        Me.Panel_Draws.Controls.Add(Me.ln110)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name109)
        Me.Panel_Draws.Controls.Add(Me.flag_109)
        Me.Panel_Draws.Controls.Add(Me.ln109)
        Me.Panel_Draws.Controls.Add(Me.h46)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name92)
        Me.Panel_Draws.Controls.Add(Me.flag_92)
        Me.Panel_Draws.Controls.Add(Me.ln92)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name91)
        Me.Panel_Draws.Controls.Add(Me.flag_91)
        Me.Panel_Draws.Controls.Add(Me.ln91)
        Me.Panel_Draws.Controls.Add(Me.h28)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name56)
        Me.Panel_Draws.Controls.Add(Me.flag_56)
        Me.Panel_Draws.Controls.Add(Me.lbl_No56)
        Me.Panel_Draws.Controls.Add(Me.ln56)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name55)
        Me.Panel_Draws.Controls.Add(Me.flag_55)
        Me.Panel_Draws.Controls.Add(Me.lbl_No55)
        Me.Panel_Draws.Controls.Add(Me.ln55)
        Me.Panel_Draws.Controls.Add(Me.h27)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name54)
        Me.Panel_Draws.Controls.Add(Me.flag_54)
        Me.Panel_Draws.Controls.Add(Me.lbl_No54)
        Me.Panel_Draws.Controls.Add(Me.ln54)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name53)
        Me.Panel_Draws.Controls.Add(Me.flag_53)
        Me.Panel_Draws.Controls.Add(Me.lbl_No53)
        Me.Panel_Draws.Controls.Add(Me.ln53)
        Me.Panel_Draws.Controls.Add(Me.h45)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name90)
        Me.Panel_Draws.Controls.Add(Me.flag_90)
        Me.Panel_Draws.Controls.Add(Me.ln90)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name89)
        Me.Panel_Draws.Controls.Add(Me.flag_89)
        Me.Panel_Draws.Controls.Add(Me.ln89)
        Me.Panel_Draws.Controls.Add(Me.h26)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name52)
        Me.Panel_Draws.Controls.Add(Me.flag_52)
        Me.Panel_Draws.Controls.Add(Me.lbl_No52)
        Me.Panel_Draws.Controls.Add(Me.ln52)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name51)
        Me.Panel_Draws.Controls.Add(Me.flag_51)
        Me.Panel_Draws.Controls.Add(Me.lbl_No51)
        Me.Panel_Draws.Controls.Add(Me.ln51)
        Me.Panel_Draws.Controls.Add(Me.h25)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name50)
        Me.Panel_Draws.Controls.Add(Me.flag_50)
        Me.Panel_Draws.Controls.Add(Me.lbl_No50)
        Me.Panel_Draws.Controls.Add(Me.ln50)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name49)
        Me.Panel_Draws.Controls.Add(Me.flag_49)
        Me.Panel_Draws.Controls.Add(Me.lbl_No49)
        Me.Panel_Draws.Controls.Add(Me.ln49)
        Me.Panel_Draws.Controls.Add(Me.sc118)
        Me.Panel_Draws.Controls.Add(Me.sc117)
        Me.Panel_Draws.Controls.Add(Me.sc108)
        Me.Panel_Draws.Controls.Add(Me.sc107)
        Me.Panel_Draws.Controls.Add(Me.sc106)
        Me.Panel_Draws.Controls.Add(Me.sc105)
        Me.Panel_Draws.Controls.Add(Me.sc88)
        Me.Panel_Draws.Controls.Add(Me.sc87)
        Me.Panel_Draws.Controls.Add(Me.sc86)
        Me.Panel_Draws.Controls.Add(Me.sc85)
        Me.Panel_Draws.Controls.Add(Me.sc84)
        Me.Panel_Draws.Controls.Add(Me.sc83)
        Me.Panel_Draws.Controls.Add(Me.sc82)
        Me.Panel_Draws.Controls.Add(Me.sc81)
        Me.Panel_Draws.Controls.Add(Me.h59)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name118)
        Me.Panel_Draws.Controls.Add(Me.flag_118)
        Me.Panel_Draws.Controls.Add(Me.ln118)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name117)
        Me.Panel_Draws.Controls.Add(Me.flag_117)
        Me.Panel_Draws.Controls.Add(Me.ln117)
        Me.Panel_Draws.Controls.Add(Me.h54)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name108)
        Me.Panel_Draws.Controls.Add(Me.flag_108)
        Me.Panel_Draws.Controls.Add(Me.ln108)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name107)
        Me.Panel_Draws.Controls.Add(Me.flag_107)
        Me.Panel_Draws.Controls.Add(Me.ln107)
        Me.Panel_Draws.Controls.Add(Me.h44)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name88)
        Me.Panel_Draws.Controls.Add(Me.flag_88)
        Me.Panel_Draws.Controls.Add(Me.ln88)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name87)
        Me.Panel_Draws.Controls.Add(Me.flag_87)
        Me.Panel_Draws.Controls.Add(Me.ln87)
        Me.Panel_Draws.Controls.Add(Me.h24)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name48)
        Me.Panel_Draws.Controls.Add(Me.flag_48)
        Me.Panel_Draws.Controls.Add(Me.lbl_No48)
        Me.Panel_Draws.Controls.Add(Me.ln48)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name47)
        Me.Panel_Draws.Controls.Add(Me.flag_47)
        Me.Panel_Draws.Controls.Add(Me.lbl_No47)
        Me.Panel_Draws.Controls.Add(Me.ln47)
        Me.Panel_Draws.Controls.Add(Me.h23)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name46)
        Me.Panel_Draws.Controls.Add(Me.flag_46)
        Me.Panel_Draws.Controls.Add(Me.lbl_No46)
        Me.Panel_Draws.Controls.Add(Me.ln46)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name45)
        Me.Panel_Draws.Controls.Add(Me.flag_45)
        Me.Panel_Draws.Controls.Add(Me.lbl_No45)
        Me.Panel_Draws.Controls.Add(Me.ln45)
        Me.Panel_Draws.Controls.Add(Me.h43)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name86)
        Me.Panel_Draws.Controls.Add(Me.flag_86)
        Me.Panel_Draws.Controls.Add(Me.ln86)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name85)
        Me.Panel_Draws.Controls.Add(Me.flag_85)
        Me.Panel_Draws.Controls.Add(Me.ln85)
        Me.Panel_Draws.Controls.Add(Me.h22)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name44)
        Me.Panel_Draws.Controls.Add(Me.flag_44)
        Me.Panel_Draws.Controls.Add(Me.lbl_No44)
        Me.Panel_Draws.Controls.Add(Me.ln44)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name43)
        Me.Panel_Draws.Controls.Add(Me.flag_43)
        Me.Panel_Draws.Controls.Add(Me.lbl_No43)
        Me.Panel_Draws.Controls.Add(Me.ln43)
        Me.Panel_Draws.Controls.Add(Me.h21)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name42)
        Me.Panel_Draws.Controls.Add(Me.flag_42)
        Me.Panel_Draws.Controls.Add(Me.lbl_No42)
        Me.Panel_Draws.Controls.Add(Me.ln42)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name41)
        Me.Panel_Draws.Controls.Add(Me.flag_41)
        Me.Panel_Draws.Controls.Add(Me.lbl_No41)
        Me.Panel_Draws.Controls.Add(Me.ln41)
        Me.Panel_Draws.Controls.Add(Me.h53)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name106)
        Me.Panel_Draws.Controls.Add(Me.flag_106)
        Me.Panel_Draws.Controls.Add(Me.ln106)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name105)
        Me.Panel_Draws.Controls.Add(Me.flag_105)
        Me.Panel_Draws.Controls.Add(Me.ln105)
        Me.Panel_Draws.Controls.Add(Me.h42)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name84)
        Me.Panel_Draws.Controls.Add(Me.flag_84)
        Me.Panel_Draws.Controls.Add(Me.ln84)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name83)
        Me.Panel_Draws.Controls.Add(Me.flag_83)
        Me.Panel_Draws.Controls.Add(Me.ln83)
        Me.Panel_Draws.Controls.Add(Me.h20)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name40)
        Me.Panel_Draws.Controls.Add(Me.flag_40)
        Me.Panel_Draws.Controls.Add(Me.lbl_No40)
        Me.Panel_Draws.Controls.Add(Me.ln40)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name39)
        Me.Panel_Draws.Controls.Add(Me.flag_39)
        Me.Panel_Draws.Controls.Add(Me.lbl_No39)
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
    End Sub
End Class
