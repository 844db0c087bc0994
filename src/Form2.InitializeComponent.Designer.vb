Partial Class Form2

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.picModP4 = New System.Windows.Forms.PictureBox()
        Me.picModP5 = New System.Windows.Forms.PictureBox()
        Me.picModP1 = New System.Windows.Forms.PictureBox()
        Me.picModP2 = New System.Windows.Forms.PictureBox()
        Me.picModP3 = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.picModY5 = New System.Windows.Forms.PictureBox()
        Me.picModY6 = New System.Windows.Forms.PictureBox()
        Me.picModY7 = New System.Windows.Forms.PictureBox()
        Me.picModY1 = New System.Windows.Forms.PictureBox()
        Me.picModY2 = New System.Windows.Forms.PictureBox()
        Me.picModY3 = New System.Windows.Forms.PictureBox()
        Me.picModY4 = New System.Windows.Forms.PictureBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.picModR7 = New System.Windows.Forms.PictureBox()
        Me.picModR8 = New System.Windows.Forms.PictureBox()
        Me.picModR9 = New System.Windows.Forms.PictureBox()
        Me.picModR4 = New System.Windows.Forms.PictureBox()
        Me.picModR5 = New System.Windows.Forms.PictureBox()
        Me.picModR6 = New System.Windows.Forms.PictureBox()
        Me.picModR10 = New System.Windows.Forms.PictureBox()
        Me.picModR1 = New System.Windows.Forms.PictureBox()
        Me.picModR2 = New System.Windows.Forms.PictureBox()
        Me.picModR3 = New System.Windows.Forms.PictureBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.picModB7 = New System.Windows.Forms.PictureBox()
        Me.picModB8 = New System.Windows.Forms.PictureBox()
        Me.picModB9 = New System.Windows.Forms.PictureBox()
        Me.picModB4 = New System.Windows.Forms.PictureBox()
        Me.picModB5 = New System.Windows.Forms.PictureBox()
        Me.picModB6 = New System.Windows.Forms.PictureBox()
        Me.picModB1 = New System.Windows.Forms.PictureBox()
        Me.picModB2 = New System.Windows.Forms.PictureBox()
        Me.picModB3 = New System.Windows.Forms.PictureBox()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.picAss11 = New System.Windows.Forms.PictureBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.picAss10 = New System.Windows.Forms.PictureBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.picAss9 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.picAss8 = New System.Windows.Forms.PictureBox()
        Me.picAss7 = New System.Windows.Forms.PictureBox()
        Me.picAss6 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.picAss5 = New System.Windows.Forms.PictureBox()
        Me.picAss4 = New System.Windows.Forms.PictureBox()
        Me.picAss3 = New System.Windows.Forms.PictureBox()
        Me.picAss2 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.picAss1 = New System.Windows.Forms.PictureBox()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.picLMG7 = New System.Windows.Forms.PictureBox()
        Me.picLMG6 = New System.Windows.Forms.PictureBox()
        Me.picLMG5 = New System.Windows.Forms.PictureBox()
        Me.picLMG4 = New System.Windows.Forms.PictureBox()
        Me.picLMG3 = New System.Windows.Forms.PictureBox()
        Me.picLMG2 = New System.Windows.Forms.PictureBox()
        Me.picLMG1 = New System.Windows.Forms.PictureBox()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.picRifle6 = New System.Windows.Forms.PictureBox()
        Me.picRifle5 = New System.Windows.Forms.PictureBox()
        Me.picRifle4 = New System.Windows.Forms.PictureBox()
        Me.picRifle3 = New System.Windows.Forms.PictureBox()
        Me.picRifle2 = New System.Windows.Forms.PictureBox()
        Me.picRifle1 = New System.Windows.Forms.PictureBox()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.picShot5 = New System.Windows.Forms.PictureBox()
        Me.picShot4 = New System.Windows.Forms.PictureBox()
        Me.picShot3 = New System.Windows.Forms.PictureBox()
        Me.picShot2 = New System.Windows.Forms.PictureBox()
        Me.picShot1 = New System.Windows.Forms.PictureBox()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.picSMG10 = New System.Windows.Forms.PictureBox()
        Me.picSMG9 = New System.Windows.Forms.PictureBox()
        Me.picSMG8 = New System.Windows.Forms.PictureBox()
        Me.picSMG7 = New System.Windows.Forms.PictureBox()
        Me.picSMG6 = New System.Windows.Forms.PictureBox()
        Me.picSMG5 = New System.Windows.Forms.PictureBox()
        Me.picSMG4 = New System.Windows.Forms.PictureBox()
        Me.picSMG3 = New System.Windows.Forms.PictureBox()
        Me.picSMG2 = New System.Windows.Forms.PictureBox()
        Me.picSMG1 = New System.Windows.Forms.PictureBox()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.picSniper5 = New System.Windows.Forms.PictureBox()
        Me.picSniper4 = New System.Windows.Forms.PictureBox()
        Me.picSniper3 = New System.Windows.Forms.PictureBox()
        Me.picSniper2 = New System.Windows.Forms.PictureBox()
        Me.picSniper1 = New System.Windows.Forms.PictureBox()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.TabControl4 = New System.Windows.Forms.TabControl()
        Me.TabPage17 = New System.Windows.Forms.TabPage()
        Me.picLegPrim1 = New System.Windows.Forms.PictureBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.picLegPrim2 = New System.Windows.Forms.PictureBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.picLegPrim5 = New System.Windows.Forms.PictureBox()
        Me.picLegPrim8 = New System.Windows.Forms.PictureBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.picLegPrim9 = New System.Windows.Forms.PictureBox()
        Me.picLegPrim6 = New System.Windows.Forms.PictureBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.picLegPrim7 = New System.Windows.Forms.PictureBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.picLegPrim3 = New System.Windows.Forms.PictureBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.picLegPrim4 = New System.Windows.Forms.PictureBox()
        Me.TabPage18 = New System.Windows.Forms.TabPage()
        Me.picLegSec1 = New System.Windows.Forms.PictureBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.picLegSec2 = New System.Windows.Forms.PictureBox()
        Me.picLegSec3 = New System.Windows.Forms.PictureBox()
        Me.picLegSec4 = New System.Windows.Forms.PictureBox()
        Me.picLegSec5 = New System.Windows.Forms.PictureBox()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.picEx2 = New System.Windows.Forms.PictureBox()
        Me.picEx1 = New System.Windows.Forms.PictureBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.picSecondary13 = New System.Windows.Forms.PictureBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.picSecondary12 = New System.Windows.Forms.PictureBox()
        Me.picSecondary11 = New System.Windows.Forms.PictureBox()
        Me.picSecondary10 = New System.Windows.Forms.PictureBox()
        Me.picSecondary9 = New System.Windows.Forms.PictureBox()
        Me.picSecondary8 = New System.Windows.Forms.PictureBox()
        Me.picSecondary7 = New System.Windows.Forms.PictureBox()
        Me.picSecondary6 = New System.Windows.Forms.PictureBox()
        Me.picSecondary5 = New System.Windows.Forms.PictureBox()
        Me.picSecondary4 = New System.Windows.Forms.PictureBox()
        Me.picSecondary3 = New System.Windows.Forms.PictureBox()
        Me.picSecondary2 = New System.Windows.Forms.PictureBox()
        Me.picSecondary1 = New System.Windows.Forms.PictureBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.picNade7 = New System.Windows.Forms.PictureBox()
        Me.picNade6 = New System.Windows.Forms.PictureBox()
        Me.picNade5 = New System.Windows.Forms.PictureBox()
        Me.picNade4 = New System.Windows.Forms.PictureBox()
        Me.picNade3 = New System.Windows.Forms.PictureBox()
        Me.picNade2 = New System.Windows.Forms.PictureBox()
        Me.picNade1 = New System.Windows.Forms.PictureBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.picCharBlue6 = New System.Windows.Forms.PictureBox()
        Me.picCharBlue5 = New System.Windows.Forms.PictureBox()
        Me.picCharBlue4 = New System.Windows.Forms.PictureBox()
        Me.picCharBlue3 = New System.Windows.Forms.PictureBox()
        Me.picCharBlue2 = New System.Windows.Forms.PictureBox()
        Me.picCharBlue1 = New System.Windows.Forms.PictureBox()
        Me.picCharGreen8 = New System.Windows.Forms.PictureBox()
        Me.picCharGreen7 = New System.Windows.Forms.PictureBox()
        Me.picCharGreen6 = New System.Windows.Forms.PictureBox()
        Me.picCharGreen5 = New System.Windows.Forms.PictureBox()
        Me.picCharGreen4 = New System.Windows.Forms.PictureBox()
        Me.picCharGreen3 = New System.Windows.Forms.PictureBox()
        Me.picCharGreen2 = New System.Windows.Forms.PictureBox()
        Me.picCharGreen1 = New System.Windows.Forms.PictureBox()
        Me.ButtonNoR195 = New System.Windows.Forms.Button()
        Me.picHardMode = New System.Windows.Forms.PictureBox()
        Me.picChallenges = New System.Windows.Forms.PictureBox()
        Me.picEmptyMods = New System.Windows.Forms.PictureBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.picModP4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picModP5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picModP1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picModP2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picModP3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.picModY5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picModY6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picModY7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picModY1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picModY2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picModY3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picModY4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.picModR7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picModR8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picModR9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picModR4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picModR5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picModR6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picModR10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picModR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picModR2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picModR3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.picModB7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picModB8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picModB9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picModB4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picModB5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picModB6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picModB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picModB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picModB3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        CType(Me.picAss11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAss10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAss9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAss8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAss7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAss6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAss5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAss4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAss3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAss2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAss1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        CType(Me.picLMG7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLMG6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLMG5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLMG4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLMG3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLMG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLMG1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        CType(Me.picRifle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRifle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRifle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRifle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRifle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRifle1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        CType(Me.picShot5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picShot4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picShot3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picShot2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picShot1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage13.SuspendLayout()
        CType(Me.picSMG10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSMG9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSMG8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSMG7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSMG6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSMG5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSMG4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSMG3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSMG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSMG1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage14.SuspendLayout()
        CType(Me.picSniper5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSniper4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSniper3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSniper2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSniper1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage15.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        CType(Me.picLegPrim1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLegPrim2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLegPrim5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLegPrim8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLegPrim9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLegPrim6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLegPrim7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLegPrim3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLegPrim4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage18.SuspendLayout()
        CType(Me.picLegSec1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLegSec2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLegSec3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLegSec4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLegSec5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage16.SuspendLayout()
        CType(Me.picEx2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.picSecondary13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSecondary12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSecondary11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSecondary10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSecondary9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSecondary8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSecondary7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSecondary6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSecondary5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSecondary4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSecondary3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSecondary2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSecondary1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.picNade7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNade6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNade5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNade4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNade3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNade2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNade1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.picCharBlue6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCharBlue5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCharBlue4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCharBlue3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCharBlue2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCharBlue1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCharGreen8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCharGreen7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCharGreen6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCharGreen5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCharGreen4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCharGreen3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCharGreen2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCharGreen1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHardMode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChallenges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEmptyMods, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'TabControl1
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(440, 165)
        Me.TabControl1.TabIndex = 9
        'TabPage1
        Me.TabPage1.BackColor = System.Drawing.Color.Silver
        Me.TabPage1.Controls.Add(Me.picModP4)
        Me.TabPage1.Controls.Add(Me.picModP5)
        Me.TabPage1.Controls.Add(Me.picModP1)
        Me.TabPage1.Controls.Add(Me.picModP2)
        Me.TabPage1.Controls.Add(Me.picModP3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(432, 139)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Purple Mods"
        'picModP4
        Me.picModP4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModP4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModP4.Image = My.Resources.purple_4
        Me.picModP4.Location = New System.Drawing.Point(234, 6)
        Me.picModP4.Name = "picModP4"
        Me.picModP4.Size = New System.Drawing.Size(60, 60)
        Me.picModP4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModP4.TabIndex = 7
        Me.picModP4.TabStop = False
        'picModP5
        Me.picModP5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModP5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModP5.Image = My.Resources.purple_5
        Me.picModP5.Location = New System.Drawing.Point(300, 6)
        Me.picModP5.Name = "picModP5"
        Me.picModP5.Size = New System.Drawing.Size(60, 60)
        Me.picModP5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModP5.TabIndex = 8
        Me.picModP5.TabStop = False
        'picModP1
        Me.picModP1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModP1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModP1.Image = My.Resources.purple_1
        Me.picModP1.Location = New System.Drawing.Point(6, 6)
        Me.picModP1.Name = "picModP1"
        Me.picModP1.Size = New System.Drawing.Size(60, 60)
        Me.picModP1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModP1.TabIndex = 4
        Me.picModP1.TabStop = False
        'picModP2
        Me.picModP2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModP2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModP2.Image = My.Resources.purple_2
        Me.picModP2.Location = New System.Drawing.Point(72, 6)
        Me.picModP2.Name = "picModP2"
        Me.picModP2.Size = New System.Drawing.Size(60, 60)
        Me.picModP2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModP2.TabIndex = 5
        Me.picModP2.TabStop = False
        'picModP3
        Me.picModP3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModP3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModP3.Image = My.Resources.purple_3
        Me.picModP3.Location = New System.Drawing.Point(138, 6)
        Me.picModP3.Name = "picModP3"
        Me.picModP3.Size = New System.Drawing.Size(60, 60)
        Me.picModP3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModP3.TabIndex = 6
        Me.picModP3.TabStop = False
        'TabPage2
        Me.TabPage2.BackColor = System.Drawing.Color.Silver
        Me.TabPage2.Controls.Add(Me.picModY5)
        Me.TabPage2.Controls.Add(Me.picModY6)
        Me.TabPage2.Controls.Add(Me.picModY7)
        Me.TabPage2.Controls.Add(Me.picModY1)
        Me.TabPage2.Controls.Add(Me.picModY2)
        Me.TabPage2.Controls.Add(Me.picModY3)
        Me.TabPage2.Controls.Add(Me.picModY4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(432, 139)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Orange Mods"
        'picModY5
        Me.picModY5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModY5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModY5.Image = My.Resources.yellow_5
        Me.picModY5.Location = New System.Drawing.Point(234, 6)
        Me.picModY5.Name = "picModY5"
        Me.picModY5.Size = New System.Drawing.Size(60, 60)
        Me.picModY5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModY5.TabIndex = 14
        Me.picModY5.TabStop = False
        'picModY6
        Me.picModY6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModY6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModY6.Image = My.Resources.yellow_6
        Me.picModY6.Location = New System.Drawing.Point(300, 6)
        Me.picModY6.Name = "picModY6"
        Me.picModY6.Size = New System.Drawing.Size(60, 60)
        Me.picModY6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModY6.TabIndex = 15
        Me.picModY6.TabStop = False
        'picModY7
        Me.picModY7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModY7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModY7.Image = My.Resources.yellow_7
        Me.picModY7.Location = New System.Drawing.Point(366, 6)
        Me.picModY7.Name = "picModY7"
        Me.picModY7.Size = New System.Drawing.Size(60, 60)
        Me.picModY7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModY7.TabIndex = 16
        Me.picModY7.TabStop = False
        'picModY1
        Me.picModY1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModY1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModY1.Image = My.Resources.yellow_1
        Me.picModY1.Location = New System.Drawing.Point(6, 73)
        Me.picModY1.Name = "picModY1"
        Me.picModY1.Size = New System.Drawing.Size(60, 60)
        Me.picModY1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModY1.TabIndex = 12
        Me.picModY1.TabStop = False
        'picModY2
        Me.picModY2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModY2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModY2.Image = My.Resources.yellow_2
        Me.picModY2.Location = New System.Drawing.Point(6, 6)
        Me.picModY2.Name = "picModY2"
        Me.picModY2.Size = New System.Drawing.Size(60, 60)
        Me.picModY2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModY2.TabIndex = 9
        Me.picModY2.TabStop = False
        'picModY3
        Me.picModY3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModY3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModY3.Image = My.Resources.yellow_3
        Me.picModY3.Location = New System.Drawing.Point(72, 6)
        Me.picModY3.Name = "picModY3"
        Me.picModY3.Size = New System.Drawing.Size(60, 60)
        Me.picModY3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModY3.TabIndex = 10
        Me.picModY3.TabStop = False
        'picModY4
        Me.picModY4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModY4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModY4.Image = My.Resources.yellow_4
        Me.picModY4.Location = New System.Drawing.Point(138, 6)
        Me.picModY4.Name = "picModY4"
        Me.picModY4.Size = New System.Drawing.Size(60, 60)
        Me.picModY4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModY4.TabIndex = 11
        Me.picModY4.TabStop = False
        'TabPage3
        Me.TabPage3.BackColor = System.Drawing.Color.Silver
        Me.TabPage3.Controls.Add(Me.picModR7)
        Me.TabPage3.Controls.Add(Me.picModR8)
        Me.TabPage3.Controls.Add(Me.picModR9)
        Me.TabPage3.Controls.Add(Me.picModR4)
        Me.TabPage3.Controls.Add(Me.picModR5)
        Me.TabPage3.Controls.Add(Me.picModR6)
        Me.TabPage3.Controls.Add(Me.picModR10)
        Me.TabPage3.Controls.Add(Me.picModR1)
        Me.TabPage3.Controls.Add(Me.picModR2)
        Me.TabPage3.Controls.Add(Me.picModR3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(432, 139)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Red Mods"
        'picModR7
        Me.picModR7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModR7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModR7.Image = My.Resources.red_7
        Me.picModR7.Location = New System.Drawing.Point(6, 73)
        Me.picModR7.Name = "picModR7"
        Me.picModR7.Size = New System.Drawing.Size(60, 60)
        Me.picModR7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModR7.TabIndex = 24
        Me.picModR7.TabStop = False
        'picModR8
        Me.picModR8.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModR8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModR8.Image = My.Resources.red_8
        Me.picModR8.Location = New System.Drawing.Point(72, 73)
        Me.picModR8.Name = "picModR8"
        Me.picModR8.Size = New System.Drawing.Size(60, 60)
        Me.picModR8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModR8.TabIndex = 25
        Me.picModR8.TabStop = False
        'picModR9
        Me.picModR9.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModR9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModR9.Image = My.Resources.red_9
        Me.picModR9.Location = New System.Drawing.Point(138, 73)
        Me.picModR9.Name = "picModR9"
        Me.picModR9.Size = New System.Drawing.Size(60, 60)
        Me.picModR9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModR9.TabIndex = 26
        Me.picModR9.TabStop = False
        'picModR4
        Me.picModR4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModR4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModR4.Image = My.Resources.red_4
        Me.picModR4.Location = New System.Drawing.Point(234, 6)
        Me.picModR4.Name = "picModR4"
        Me.picModR4.Size = New System.Drawing.Size(60, 60)
        Me.picModR4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModR4.TabIndex = 21
        Me.picModR4.TabStop = False
        'picModR5
        Me.picModR5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModR5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModR5.Image = My.Resources.red_5
        Me.picModR5.Location = New System.Drawing.Point(300, 6)
        Me.picModR5.Name = "picModR5"
        Me.picModR5.Size = New System.Drawing.Size(60, 60)
        Me.picModR5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModR5.TabIndex = 22
        Me.picModR5.TabStop = False
        'picModR6
        Me.picModR6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModR6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModR6.Image = My.Resources.red_6
        Me.picModR6.Location = New System.Drawing.Point(366, 6)
        Me.picModR6.Name = "picModR6"
        Me.picModR6.Size = New System.Drawing.Size(60, 60)
        Me.picModR6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModR6.TabIndex = 23
        Me.picModR6.TabStop = False
        'picModR10
        Me.picModR10.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModR10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModR10.Image = My.Resources.red_10
        Me.picModR10.Location = New System.Drawing.Point(234, 73)
        Me.picModR10.Name = "picModR10"
        Me.picModR10.Size = New System.Drawing.Size(60, 60)
        Me.picModR10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModR10.TabIndex = 20
        Me.picModR10.TabStop = False
        'picModR1
        Me.picModR1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModR1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModR1.Image = My.Resources.red_1
        Me.picModR1.Location = New System.Drawing.Point(6, 6)
        Me.picModR1.Name = "picModR1"
        Me.picModR1.Size = New System.Drawing.Size(60, 60)
        Me.picModR1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModR1.TabIndex = 17
        Me.picModR1.TabStop = False
        'picModR2
        Me.picModR2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModR2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModR2.Image = My.Resources.red_2
        Me.picModR2.Location = New System.Drawing.Point(72, 6)
        Me.picModR2.Name = "picModR2"
        Me.picModR2.Size = New System.Drawing.Size(60, 60)
        Me.picModR2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModR2.TabIndex = 18
        Me.picModR2.TabStop = False
        'picModR3
        Me.picModR3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModR3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModR3.Image = My.Resources.red_3
        Me.picModR3.Location = New System.Drawing.Point(138, 6)
        Me.picModR3.Name = "picModR3"
        Me.picModR3.Size = New System.Drawing.Size(60, 60)
        Me.picModR3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModR3.TabIndex = 19
        Me.picModR3.TabStop = False
        'TabPage4
        Me.TabPage4.BackColor = System.Drawing.Color.Silver
        Me.TabPage4.Controls.Add(Me.picModB7)
        Me.TabPage4.Controls.Add(Me.picModB8)
        Me.TabPage4.Controls.Add(Me.picModB9)
        Me.TabPage4.Controls.Add(Me.picModB4)
        Me.TabPage4.Controls.Add(Me.picModB5)
        Me.TabPage4.Controls.Add(Me.picModB6)
        Me.TabPage4.Controls.Add(Me.picModB1)
        Me.TabPage4.Controls.Add(Me.picModB2)
        Me.TabPage4.Controls.Add(Me.picModB3)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(432, 139)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Blue Mods"
        'picModB7
        Me.picModB7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModB7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModB7.Image = My.Resources.blue_7
        Me.picModB7.Location = New System.Drawing.Point(6, 73)
        Me.picModB7.Name = "picModB7"
        Me.picModB7.Size = New System.Drawing.Size(60, 60)
        Me.picModB7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModB7.TabIndex = 33
        Me.picModB7.TabStop = False
        'picModB8
        Me.picModB8.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModB8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModB8.Image = My.Resources.blue_8
        Me.picModB8.Location = New System.Drawing.Point(72, 73)
        Me.picModB8.Name = "picModB8"
        Me.picModB8.Size = New System.Drawing.Size(60, 60)
        Me.picModB8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModB8.TabIndex = 34
        Me.picModB8.TabStop = False
        'picModB9
        Me.picModB9.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModB9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModB9.Image = My.Resources.blue_9
        Me.picModB9.Location = New System.Drawing.Point(138, 73)
        Me.picModB9.Name = "picModB9"
        Me.picModB9.Size = New System.Drawing.Size(60, 60)
        Me.picModB9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModB9.TabIndex = 35
        Me.picModB9.TabStop = False
        'picModB4
        Me.picModB4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModB4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModB4.Image = My.Resources.blue_4
        Me.picModB4.Location = New System.Drawing.Point(234, 6)
        Me.picModB4.Name = "picModB4"
        Me.picModB4.Size = New System.Drawing.Size(60, 60)
        Me.picModB4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModB4.TabIndex = 30
        Me.picModB4.TabStop = False
        'picModB5
        Me.picModB5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModB5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModB5.Image = My.Resources.blue_5
        Me.picModB5.Location = New System.Drawing.Point(300, 6)
        Me.picModB5.Name = "picModB5"
        Me.picModB5.Size = New System.Drawing.Size(60, 60)
        Me.picModB5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModB5.TabIndex = 31
        Me.picModB5.TabStop = False
        'picModB6
        Me.picModB6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModB6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModB6.Image = My.Resources.blue_6
        Me.picModB6.Location = New System.Drawing.Point(366, 6)
        Me.picModB6.Name = "picModB6"
        Me.picModB6.Size = New System.Drawing.Size(60, 60)
        Me.picModB6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModB6.TabIndex = 32
        Me.picModB6.TabStop = False
        'picModB1
        Me.picModB1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModB1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModB1.Image = My.Resources.blue_1
        Me.picModB1.Location = New System.Drawing.Point(6, 6)
        Me.picModB1.Name = "picModB1"
        Me.picModB1.Size = New System.Drawing.Size(60, 60)
        Me.picModB1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModB1.TabIndex = 27
        Me.picModB1.TabStop = False
        'picModB2
        Me.picModB2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModB2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModB2.Image = My.Resources.blue_2
        Me.picModB2.Location = New System.Drawing.Point(72, 6)
        Me.picModB2.Name = "picModB2"
        Me.picModB2.Size = New System.Drawing.Size(60, 60)
        Me.picModB2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModB2.TabIndex = 28
        Me.picModB2.TabStop = False
        'picModB3
        Me.picModB3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picModB3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picModB3.Image = My.Resources.blue_3
        Me.picModB3.Location = New System.Drawing.Point(138, 6)
        Me.picModB3.Name = "picModB3"
        Me.picModB3.Size = New System.Drawing.Size(60, 60)
        Me.picModB3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picModB3.TabIndex = 29
        Me.picModB3.TabStop = False
        'TabControl2
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Location = New System.Drawing.Point(12, 184)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(440, 350)
        Me.TabControl2.TabIndex = 10
        'TabPage5
        Me.TabPage5.BackColor = System.Drawing.Color.Silver
        Me.TabPage5.Controls.Add(Me.TabControl3)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(432, 324)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "Primaries"
        'TabControl3
        Me.TabControl3.Controls.Add(Me.TabPage9)
        Me.TabControl3.Controls.Add(Me.TabPage10)
        Me.TabControl3.Controls.Add(Me.TabPage11)
        Me.TabControl3.Controls.Add(Me.TabPage12)
        Me.TabControl3.Controls.Add(Me.TabPage13)
        Me.TabControl3.Controls.Add(Me.TabPage14)
        Me.TabControl3.Controls.Add(Me.TabPage15)
        Me.TabControl3.Controls.Add(Me.TabPage16)
        Me.TabControl3.Location = New System.Drawing.Point(7, 7)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(419, 311)
        Me.TabControl3.TabIndex = 0
        'TabPage9
        Me.TabPage9.BackColor = System.Drawing.Color.Silver
        Me.TabPage9.Controls.Add(Me.Label89)
        Me.TabPage9.Controls.Add(Me.picAss11)
        Me.TabPage9.Controls.Add(Me.Label87)
        Me.TabPage9.Controls.Add(Me.picAss10)
        Me.TabPage9.Controls.Add(Me.Label63)
        Me.TabPage9.Controls.Add(Me.picAss9)
        Me.TabPage9.Controls.Add(Me.Label8)
        Me.TabPage9.Controls.Add(Me.Label7)
        Me.TabPage9.Controls.Add(Me.Label6)
        Me.TabPage9.Controls.Add(Me.Label5)
        Me.TabPage9.Controls.Add(Me.Label4)
        Me.TabPage9.Controls.Add(Me.Label3)
        Me.TabPage9.Controls.Add(Me.picAss8)
        Me.TabPage9.Controls.Add(Me.picAss7)
        Me.TabPage9.Controls.Add(Me.picAss6)
        Me.TabPage9.Controls.Add(Me.Label2)
        Me.TabPage9.Controls.Add(Me.picAss5)
        Me.TabPage9.Controls.Add(Me.picAss4)
        Me.TabPage9.Controls.Add(Me.picAss3)
        Me.TabPage9.Controls.Add(Me.picAss2)
        Me.TabPage9.Controls.Add(Me.Label1)
        Me.TabPage9.Controls.Add(Me.picAss1)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(411, 285)
        Me.TabPage9.TabIndex = 0
        Me.TabPage9.Text = "Assault Rifles"
        'Label89
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(195, 203)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(81, 13)
        Me.Label89.TabIndex = 26
        Me.Label89.Text = "STAR 556 LCR"
        'picAss11
        Me.picAss11.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picAss11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picAss11.Image = My.Resources.asrifle_11
        Me.picAss11.Location = New System.Drawing.Point(198, 219)
        Me.picAss11.Name = "picAss11"
        Me.picAss11.Size = New System.Drawing.Size(60, 60)
        Me.picAss11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picAss11.TabIndex = 25
        Me.picAss11.TabStop = False
        'Label87
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(99, 203)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(37, 13)
        Me.Label87.TabIndex = 24
        Me.Label87.Text = "AR-97"
        'picAss10
        Me.picAss10.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picAss10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picAss10.Image = My.Resources.asrifle_10
        Me.picAss10.Location = New System.Drawing.Point(102, 219)
        Me.picAss10.Name = "picAss10"
        Me.picAss10.Size = New System.Drawing.Size(60, 60)
        Me.picAss10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picAss10.TabIndex = 23
        Me.picAss10.TabStop = False
        'Label63
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(3, 203)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(54, 13)
        Me.Label63.TabIndex = 22
        Me.Label63.Text = "Raptor 45"
        'picAss9
        Me.picAss9.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picAss9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picAss9.Image = My.Resources.asrifle_9
        Me.picAss9.Location = New System.Drawing.Point(6, 219)
        Me.picAss9.Name = "picAss9"
        Me.picAss9.Size = New System.Drawing.Size(60, 60)
        Me.picAss9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picAss9.TabIndex = 21
        Me.picAss9.TabStop = False
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(291, 101)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 13)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "S1-FA"
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(195, 101)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 13)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "ISSR-a"
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(99, 101)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 13)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "FAR"
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(291, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 13)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "COBR-A"
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(195, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "N-Tec 5"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(99, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "ACES Rifle"
        'picAss8
        Me.picAss8.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picAss8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picAss8.Image = My.Resources.asrifle_8
        Me.picAss8.Location = New System.Drawing.Point(294, 117)
        Me.picAss8.Name = "picAss8"
        Me.picAss8.Size = New System.Drawing.Size(60, 60)
        Me.picAss8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picAss8.TabIndex = 14
        Me.picAss8.TabStop = False
        'picAss7
        Me.picAss7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picAss7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picAss7.Image = My.Resources.asrifle_7
        Me.picAss7.Location = New System.Drawing.Point(198, 117)
        Me.picAss7.Name = "picAss7"
        Me.picAss7.Size = New System.Drawing.Size(60, 60)
        Me.picAss7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picAss7.TabIndex = 13
        Me.picAss7.TabStop = False
        'picAss6
        Me.picAss6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picAss6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picAss6.Image = My.Resources.asrifle_6
        Me.picAss6.Location = New System.Drawing.Point(102, 117)
        Me.picAss6.Name = "picAss6"
        Me.picAss6.Size = New System.Drawing.Size(60, 60)
        Me.picAss6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picAss6.TabIndex = 12
        Me.picAss6.TabStop = False
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 101)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "STAR 556"
        'picAss5
        Me.picAss5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picAss5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picAss5.Image = My.Resources.asrifle_5
        Me.picAss5.Location = New System.Drawing.Point(6, 117)
        Me.picAss5.Name = "picAss5"
        Me.picAss5.Size = New System.Drawing.Size(60, 60)
        Me.picAss5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picAss5.TabIndex = 10
        Me.picAss5.TabStop = False
        'picAss4
        Me.picAss4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picAss4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picAss4.Image = My.Resources.asrifle_4
        Me.picAss4.Location = New System.Drawing.Point(294, 19)
        Me.picAss4.Name = "picAss4"
        Me.picAss4.Size = New System.Drawing.Size(60, 60)
        Me.picAss4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picAss4.TabIndex = 9
        Me.picAss4.TabStop = False
        'picAss3
        Me.picAss3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picAss3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picAss3.Image = My.Resources.asrifle_3
        Me.picAss3.Location = New System.Drawing.Point(198, 19)
        Me.picAss3.Name = "picAss3"
        Me.picAss3.Size = New System.Drawing.Size(60, 60)
        Me.picAss3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picAss3.TabIndex = 8
        Me.picAss3.TabStop = False
        'picAss2
        Me.picAss2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picAss2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picAss2.Image = My.Resources.asrifle_2
        Me.picAss2.Location = New System.Drawing.Point(102, 19)
        Me.picAss2.Name = "picAss2"
        Me.picAss2.Size = New System.Drawing.Size(60, 60)
        Me.picAss2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picAss2.TabIndex = 7
        Me.picAss2.TabStop = False
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "ATAC NFCP-3"
        'picAss1
        Me.picAss1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picAss1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picAss1.Image = My.Resources.asrifle_1
        Me.picAss1.Location = New System.Drawing.Point(6, 19)
        Me.picAss1.Name = "picAss1"
        Me.picAss1.Size = New System.Drawing.Size(60, 60)
        Me.picAss1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picAss1.TabIndex = 5
        Me.picAss1.TabStop = False
        'TabPage10
        Me.TabPage10.BackColor = System.Drawing.Color.Silver
        Me.TabPage10.Controls.Add(Me.Label64)
        Me.TabPage10.Controls.Add(Me.Label11)
        Me.TabPage10.Controls.Add(Me.Label12)
        Me.TabPage10.Controls.Add(Me.Label13)
        Me.TabPage10.Controls.Add(Me.Label14)
        Me.TabPage10.Controls.Add(Me.Label15)
        Me.TabPage10.Controls.Add(Me.Label16)
        Me.TabPage10.Controls.Add(Me.picLMG7)
        Me.TabPage10.Controls.Add(Me.picLMG6)
        Me.TabPage10.Controls.Add(Me.picLMG5)
        Me.TabPage10.Controls.Add(Me.picLMG4)
        Me.TabPage10.Controls.Add(Me.picLMG3)
        Me.TabPage10.Controls.Add(Me.picLMG2)
        Me.TabPage10.Controls.Add(Me.picLMG1)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(411, 285)
        Me.TabPage10.TabIndex = 1
        Me.TabPage10.Text = "LMGs"
        'Label64
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(195, 101)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(52, 13)
        Me.Label64.TabIndex = 36
        Me.Label64.Text = "AMG-556"
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(99, 101)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 13)
        Me.Label11.TabIndex = 34
        Me.Label11.Text = "S1-TIC"
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(291, 3)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(58, 13)
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "N-SSW 74"
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(195, 3)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(35, 13)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "CASE"
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(99, 3)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 13)
        Me.Label14.TabIndex = 31
        Me.Label14.Text = "SHAW"
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(3, 101)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(49, 13)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "SWARM"
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(3, 3)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(31, 13)
        Me.Label16.TabIndex = 22
        Me.Label16.Text = "ALIG"
        'picLMG7
        Me.picLMG7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picLMG7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picLMG7.Image = My.Resources.lmg_7
        Me.picLMG7.Location = New System.Drawing.Point(198, 117)
        Me.picLMG7.Name = "picLMG7"
        Me.picLMG7.Size = New System.Drawing.Size(60, 60)
        Me.picLMG7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLMG7.TabIndex = 35
        Me.picLMG7.TabStop = False
        'picLMG6
        Me.picLMG6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picLMG6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picLMG6.Image = My.Resources.lmg_6
        Me.picLMG6.Location = New System.Drawing.Point(102, 117)
        Me.picLMG6.Name = "picLMG6"
        Me.picLMG6.Size = New System.Drawing.Size(60, 60)
        Me.picLMG6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLMG6.TabIndex = 28
        Me.picLMG6.TabStop = False
        'picLMG5
        Me.picLMG5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picLMG5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picLMG5.Image = My.Resources.lmg_5
        Me.picLMG5.Location = New System.Drawing.Point(6, 117)
        Me.picLMG5.Name = "picLMG5"
        Me.picLMG5.Size = New System.Drawing.Size(60, 60)
        Me.picLMG5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLMG5.TabIndex = 26
        Me.picLMG5.TabStop = False
        'picLMG4
        Me.picLMG4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picLMG4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picLMG4.Image = My.Resources.lmg_4
        Me.picLMG4.Location = New System.Drawing.Point(294, 19)
        Me.picLMG4.Name = "picLMG4"
        Me.picLMG4.Size = New System.Drawing.Size(60, 60)
        Me.picLMG4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLMG4.TabIndex = 25
        Me.picLMG4.TabStop = False
        'picLMG3
        Me.picLMG3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picLMG3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picLMG3.Image = My.Resources.lmg_3
        Me.picLMG3.Location = New System.Drawing.Point(198, 19)
        Me.picLMG3.Name = "picLMG3"
        Me.picLMG3.Size = New System.Drawing.Size(60, 60)
        Me.picLMG3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLMG3.TabIndex = 24
        Me.picLMG3.TabStop = False
        'picLMG2
        Me.picLMG2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picLMG2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picLMG2.Image = My.Resources.lmg_2
        Me.picLMG2.Location = New System.Drawing.Point(102, 19)
        Me.picLMG2.Name = "picLMG2"
        Me.picLMG2.Size = New System.Drawing.Size(60, 60)
        Me.picLMG2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLMG2.TabIndex = 23
        Me.picLMG2.TabStop = False
        'picLMG1
        Me.picLMG1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picLMG1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picLMG1.Image = My.Resources.lmg_1
        Me.picLMG1.Location = New System.Drawing.Point(6, 19)
        Me.picLMG1.Name = "picLMG1"
        Me.picLMG1.Size = New System.Drawing.Size(60, 60)
        Me.picLMG1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLMG1.TabIndex = 21
        Me.picLMG1.TabStop = False
        'TabPage11
        Me.TabPage11.BackColor = System.Drawing.Color.Silver
        Me.TabPage11.Controls.Add(Me.Label72)
        Me.TabPage11.Controls.Add(Me.Label9)
        Me.TabPage11.Controls.Add(Me.Label10)
        Me.TabPage11.Controls.Add(Me.Label17)
        Me.TabPage11.Controls.Add(Me.Label18)
        Me.TabPage11.Controls.Add(Me.Label19)
        Me.TabPage11.Controls.Add(Me.picRifle6)
        Me.TabPage11.Controls.Add(Me.picRifle5)
        Me.TabPage11.Controls.Add(Me.picRifle4)
        Me.TabPage11.Controls.Add(Me.picRifle3)
        Me.TabPage11.Controls.Add(Me.picRifle2)
        Me.TabPage11.Controls.Add(Me.picRifle1)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(411, 285)
        Me.TabPage11.TabIndex = 2
        Me.TabPage11.Text = "Rifles"
        'Label72
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(99, 101)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(82, 13)
        Me.Label72.TabIndex = 45
        Me.Label72.Text = "VBR 'Tempress'"
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(291, 3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(74, 13)
        Me.Label9.TabIndex = 43
        Me.Label9.Text = "Obeya CR762"
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(195, 3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(33, 13)
        Me.Label10.TabIndex = 42
        Me.Label10.Text = "OBIR"
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(99, 3)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(44, 13)
        Me.Label17.TabIndex = 41
        Me.Label17.Text = "OSCAR"
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(3, 101)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(36, 13)
        Me.Label18.TabIndex = 40
        Me.Label18.Text = "SBSR"
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(3, 3)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(63, 13)
        Me.Label19.TabIndex = 35
        Me.Label19.Text = "Joker SR15"
        'picRifle6
        Me.picRifle6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picRifle6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picRifle6.Image = My.Resources.rifle_6
        Me.picRifle6.Location = New System.Drawing.Point(102, 117)
        Me.picRifle6.Name = "picRifle6"
        Me.picRifle6.Size = New System.Drawing.Size(60, 60)
        Me.picRifle6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRifle6.TabIndex = 44
        Me.picRifle6.TabStop = False
        'picRifle5
        Me.picRifle5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picRifle5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picRifle5.Image = My.Resources.rifle_5
        Me.picRifle5.Location = New System.Drawing.Point(6, 117)
        Me.picRifle5.Name = "picRifle5"
        Me.picRifle5.Size = New System.Drawing.Size(60, 60)
        Me.picRifle5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRifle5.TabIndex = 39
        Me.picRifle5.TabStop = False
        'picRifle4
        Me.picRifle4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picRifle4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picRifle4.Image = My.Resources.rifle_4
        Me.picRifle4.Location = New System.Drawing.Point(294, 19)
        Me.picRifle4.Name = "picRifle4"
        Me.picRifle4.Size = New System.Drawing.Size(60, 60)
        Me.picRifle4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRifle4.TabIndex = 38
        Me.picRifle4.TabStop = False
        'picRifle3
        Me.picRifle3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picRifle3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picRifle3.Image = My.Resources.rifle_3
        Me.picRifle3.Location = New System.Drawing.Point(198, 19)
        Me.picRifle3.Name = "picRifle3"
        Me.picRifle3.Size = New System.Drawing.Size(60, 60)
        Me.picRifle3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRifle3.TabIndex = 37
        Me.picRifle3.TabStop = False
        'picRifle2
        Me.picRifle2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picRifle2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picRifle2.Image = My.Resources.rifle_2
        Me.picRifle2.Location = New System.Drawing.Point(102, 19)
        Me.picRifle2.Name = "picRifle2"
        Me.picRifle2.Size = New System.Drawing.Size(60, 60)
        Me.picRifle2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRifle2.TabIndex = 36
        Me.picRifle2.TabStop = False
        'picRifle1
        Me.picRifle1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picRifle1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picRifle1.Image = My.Resources.rifle_1
        Me.picRifle1.Location = New System.Drawing.Point(6, 19)
        Me.picRifle1.Name = "picRifle1"
        Me.picRifle1.Size = New System.Drawing.Size(60, 60)
        Me.picRifle1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRifle1.TabIndex = 34
        Me.picRifle1.TabStop = False
        'TabPage12
        Me.TabPage12.BackColor = System.Drawing.Color.Silver
        Me.TabPage12.Controls.Add(Me.Label84)
        Me.TabPage12.Controls.Add(Me.Label28)
        Me.TabPage12.Controls.Add(Me.Label29)
        Me.TabPage12.Controls.Add(Me.Label30)
        Me.TabPage12.Controls.Add(Me.Label31)
        Me.TabPage12.Controls.Add(Me.picShot5)
        Me.TabPage12.Controls.Add(Me.picShot4)
        Me.TabPage12.Controls.Add(Me.picShot3)
        Me.TabPage12.Controls.Add(Me.picShot2)
        Me.TabPage12.Controls.Add(Me.picShot1)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(411, 285)
        Me.TabPage12.TabIndex = 3
        Me.TabPage12.Text = "Shotguns"
        'Label84
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(3, 101)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(78, 13)
        Me.Label84.TabIndex = 53
        Me.Label84.Text = "SG-21 STRIFE"
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(291, 3)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(44, 13)
        Me.Label28.TabIndex = 51
        Me.Label28.Text = "CSG-20"
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(195, 3)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(50, 13)
        Me.Label29.TabIndex = 50
        Me.Label29.Text = "Shredder"
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(99, 3)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(20, 13)
        Me.Label30.TabIndex = 49
        Me.Label30.Text = "JG"
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(3, 3)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(50, 13)
        Me.Label31.TabIndex = 45
        Me.Label31.Text = "NFAS-12"
        'picShot5
        Me.picShot5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picShot5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picShot5.Image = My.Resources.shotgun_5
        Me.picShot5.Location = New System.Drawing.Point(6, 117)
        Me.picShot5.Name = "picShot5"
        Me.picShot5.Size = New System.Drawing.Size(60, 60)
        Me.picShot5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picShot5.TabIndex = 52
        Me.picShot5.TabStop = False
        'picShot4
        Me.picShot4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picShot4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picShot4.Image = My.Resources.shotgun_4
        Me.picShot4.Location = New System.Drawing.Point(294, 19)
        Me.picShot4.Name = "picShot4"
        Me.picShot4.Size = New System.Drawing.Size(60, 60)
        Me.picShot4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picShot4.TabIndex = 48
        Me.picShot4.TabStop = False
        'picShot3
        Me.picShot3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picShot3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picShot3.Image = My.Resources.shotgun_3
        Me.picShot3.Location = New System.Drawing.Point(198, 19)
        Me.picShot3.Name = "picShot3"
        Me.picShot3.Size = New System.Drawing.Size(60, 60)
        Me.picShot3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picShot3.TabIndex = 47
        Me.picShot3.TabStop = False
        'picShot2
        Me.picShot2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picShot2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picShot2.Image = My.Resources.shotgun_2
        Me.picShot2.Location = New System.Drawing.Point(102, 19)
        Me.picShot2.Name = "picShot2"
        Me.picShot2.Size = New System.Drawing.Size(60, 60)
        Me.picShot2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picShot2.TabIndex = 46
        Me.picShot2.TabStop = False
        'picShot1
        Me.picShot1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picShot1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picShot1.Image = My.Resources.shotgun_1
        Me.picShot1.Location = New System.Drawing.Point(6, 19)
        Me.picShot1.Name = "picShot1"
        Me.picShot1.Size = New System.Drawing.Size(60, 60)
        Me.picShot1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picShot1.TabIndex = 44
        Me.picShot1.TabStop = False
        'TabPage13
        Me.TabPage13.BackColor = System.Drawing.Color.Silver
        Me.TabPage13.Controls.Add(Me.Label86)
        Me.TabPage13.Controls.Add(Me.Label85)
        Me.TabPage13.Controls.Add(Me.Label20)
        Me.TabPage13.Controls.Add(Me.Label21)
        Me.TabPage13.Controls.Add(Me.Label22)
        Me.TabPage13.Controls.Add(Me.Label23)
        Me.TabPage13.Controls.Add(Me.Label24)
        Me.TabPage13.Controls.Add(Me.Label25)
        Me.TabPage13.Controls.Add(Me.Label26)
        Me.TabPage13.Controls.Add(Me.Label27)
        Me.TabPage13.Controls.Add(Me.picSMG10)
        Me.TabPage13.Controls.Add(Me.picSMG9)
        Me.TabPage13.Controls.Add(Me.picSMG8)
        Me.TabPage13.Controls.Add(Me.picSMG7)
        Me.TabPage13.Controls.Add(Me.picSMG6)
        Me.TabPage13.Controls.Add(Me.picSMG5)
        Me.TabPage13.Controls.Add(Me.picSMG4)
        Me.TabPage13.Controls.Add(Me.picSMG3)
        Me.TabPage13.Controls.Add(Me.picSMG2)
        Me.TabPage13.Controls.Add(Me.picSMG1)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(411, 285)
        Me.TabPage13.TabIndex = 4
        Me.TabPage13.Text = "SMGs"
        'Label86
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(99, 203)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(44, 13)
        Me.Label86.TabIndex = 40
        Me.Label86.Text = "VAS-C2"
        'Label85
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(3, 203)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(24, 13)
        Me.Label85.TabIndex = 38
        Me.Label85.Text = "H-9"
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(291, 101)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(75, 13)
        Me.Label20.TabIndex = 36
        Me.Label20.Text = "OCA 'Whisper'"
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(195, 101)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(38, 13)
        Me.Label21.TabIndex = 35
        Me.Label21.Text = "S1-NA"
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(99, 101)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(55, 13)
        Me.Label22.TabIndex = 34
        Me.Label22.Text = "Norseman"
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(291, 3)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(60, 13)
        Me.Label23.TabIndex = 33
        Me.Label23.Text = "Colby PMG"
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(195, 3)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 13)
        Me.Label24.TabIndex = 32
        Me.Label24.Text = "Obeya Cap40"
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(99, 3)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(72, 13)
        Me.Label25.TabIndex = 31
        Me.Label25.Text = "Colby M-1922"
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(3, 101)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(71, 13)
        Me.Label26.TabIndex = 27
        Me.Label26.Text = "OCA-EW 626"
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(3, 3)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(62, 13)
        Me.Label27.TabIndex = 22
        Me.Label27.Text = "ACES SMG"
        'picSMG10
        Me.picSMG10.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picSMG10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSMG10.Image = My.Resources.smg_10
        Me.picSMG10.Location = New System.Drawing.Point(102, 219)
        Me.picSMG10.Name = "picSMG10"
        Me.picSMG10.Size = New System.Drawing.Size(60, 60)
        Me.picSMG10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSMG10.TabIndex = 39
        Me.picSMG10.TabStop = False
        'picSMG9
        Me.picSMG9.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picSMG9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSMG9.Image = My.Resources.smg_9
        Me.picSMG9.Location = New System.Drawing.Point(6, 219)
        Me.picSMG9.Name = "picSMG9"
        Me.picSMG9.Size = New System.Drawing.Size(60, 60)
        Me.picSMG9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSMG9.TabIndex = 37
        Me.picSMG9.TabStop = False
        'picSMG8
        Me.picSMG8.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picSMG8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSMG8.Image = My.Resources.smg_8
        Me.picSMG8.Location = New System.Drawing.Point(294, 117)
        Me.picSMG8.Name = "picSMG8"
        Me.picSMG8.Size = New System.Drawing.Size(60, 60)
        Me.picSMG8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSMG8.TabIndex = 30
        Me.picSMG8.TabStop = False
        'picSMG7
        Me.picSMG7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picSMG7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSMG7.Image = My.Resources.smg_7
        Me.picSMG7.Location = New System.Drawing.Point(198, 117)
        Me.picSMG7.Name = "picSMG7"
        Me.picSMG7.Size = New System.Drawing.Size(60, 60)
        Me.picSMG7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSMG7.TabIndex = 29
        Me.picSMG7.TabStop = False
        'picSMG6
        Me.picSMG6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picSMG6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSMG6.Image = My.Resources.smg_6
        Me.picSMG6.Location = New System.Drawing.Point(102, 117)
        Me.picSMG6.Name = "picSMG6"
        Me.picSMG6.Size = New System.Drawing.Size(60, 60)
        Me.picSMG6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSMG6.TabIndex = 28
        Me.picSMG6.TabStop = False
        'picSMG5
        Me.picSMG5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picSMG5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSMG5.Image = My.Resources.smg_5
        Me.picSMG5.Location = New System.Drawing.Point(6, 117)
        Me.picSMG5.Name = "picSMG5"
        Me.picSMG5.Size = New System.Drawing.Size(60, 60)
        Me.picSMG5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSMG5.TabIndex = 26
        Me.picSMG5.TabStop = False
        'picSMG4
        Me.picSMG4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picSMG4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSMG4.Image = My.Resources.smg_4
        Me.picSMG4.Location = New System.Drawing.Point(294, 19)
        Me.picSMG4.Name = "picSMG4"
        Me.picSMG4.Size = New System.Drawing.Size(60, 60)
        Me.picSMG4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSMG4.TabIndex = 25
        Me.picSMG4.TabStop = False
        'picSMG3
        Me.picSMG3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picSMG3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSMG3.Image = My.Resources.smg_3
        Me.picSMG3.Location = New System.Drawing.Point(198, 19)
        Me.picSMG3.Name = "picSMG3"
        Me.picSMG3.Size = New System.Drawing.Size(60, 60)
        Me.picSMG3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSMG3.TabIndex = 24
        Me.picSMG3.TabStop = False
        'picSMG2
        Me.picSMG2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picSMG2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSMG2.Image = My.Resources.smg_2
        Me.picSMG2.Location = New System.Drawing.Point(102, 19)
        Me.picSMG2.Name = "picSMG2"
        Me.picSMG2.Size = New System.Drawing.Size(60, 60)
        Me.picSMG2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSMG2.TabIndex = 23
        Me.picSMG2.TabStop = False
        'picSMG1
        Me.picSMG1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picSMG1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSMG1.Image = My.Resources.smg_1
        Me.picSMG1.Location = New System.Drawing.Point(6, 19)
        Me.picSMG1.Name = "picSMG1"
        Me.picSMG1.Size = New System.Drawing.Size(60, 60)
        Me.picSMG1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSMG1.TabIndex = 21
        Me.picSMG1.TabStop = False
        'TabPage14
        Me.TabPage14.BackColor = System.Drawing.Color.Silver
        Me.TabPage14.Controls.Add(Me.Label88)
        Me.TabPage14.Controls.Add(Me.Label32)
        Me.TabPage14.Controls.Add(Me.Label33)
        Me.TabPage14.Controls.Add(Me.Label34)
        Me.TabPage14.Controls.Add(Me.Label35)
        Me.TabPage14.Controls.Add(Me.picSniper5)
        Me.TabPage14.Controls.Add(Me.picSniper4)
        Me.TabPage14.Controls.Add(Me.picSniper3)
        Me.TabPage14.Controls.Add(Me.picSniper2)
        Me.TabPage14.Controls.Add(Me.picSniper1)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(411, 285)
        Me.TabPage14.TabIndex = 5
        Me.TabPage14.Text = "Snipers"
        'Label88
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(3, 101)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(35, 13)
        Me.Label88.TabIndex = 61
        Me.Label88.Text = "S-247"
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(291, 3)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(97, 13)
        Me.Label32.TabIndex = 59
        Me.Label32.Text = "N-HVR 243 'Scout'"
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(195, 3)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(79, 13)
        Me.Label33.TabIndex = 58
        Me.Label33.Text = "ISS-b 'Dog Ear'"
        'Label34
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(99, 3)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(62, 13)
        Me.Label34.TabIndex = 57
        Me.Label34.Text = "N-HVR 762"
        'Label35
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(3, 3)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(78, 13)
        Me.Label35.TabIndex = 53
        Me.Label35.Text = "Agrotech DMR"
        'picSniper5
        Me.picSniper5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picSniper5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSniper5.Image = My.Resources.sniper_5
        Me.picSniper5.Location = New System.Drawing.Point(6, 117)
        Me.picSniper5.Name = "picSniper5"
        Me.picSniper5.Size = New System.Drawing.Size(60, 60)
        Me.picSniper5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSniper5.TabIndex = 60
        Me.picSniper5.TabStop = False
        'picSniper4
        Me.picSniper4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picSniper4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSniper4.Image = My.Resources.sniper_4
        Me.picSniper4.Location = New System.Drawing.Point(294, 19)
        Me.picSniper4.Name = "picSniper4"
        Me.picSniper4.Size = New System.Drawing.Size(60, 60)
        Me.picSniper4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSniper4.TabIndex = 56
        Me.picSniper4.TabStop = False
        'picSniper3
        Me.picSniper3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picSniper3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSniper3.Image = My.Resources.sniper_3
        Me.picSniper3.Location = New System.Drawing.Point(198, 19)
        Me.picSniper3.Name = "picSniper3"
        Me.picSniper3.Size = New System.Drawing.Size(60, 60)
        Me.picSniper3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSniper3.TabIndex = 55
        Me.picSniper3.TabStop = False
        'picSniper2
        Me.picSniper2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picSniper2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSniper2.Image = My.Resources.sniper_2
        Me.picSniper2.Location = New System.Drawing.Point(102, 19)
        Me.picSniper2.Name = "picSniper2"
        Me.picSniper2.Size = New System.Drawing.Size(60, 60)
        Me.picSniper2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSniper2.TabIndex = 54
        Me.picSniper2.TabStop = False
        'picSniper1
        Me.picSniper1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picSniper1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSniper1.Image = My.Resources.sniper_1
        Me.picSniper1.Location = New System.Drawing.Point(6, 19)
        Me.picSniper1.Name = "picSniper1"
        Me.picSniper1.Size = New System.Drawing.Size(60, 60)
        Me.picSniper1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSniper1.TabIndex = 52
        Me.picSniper1.TabStop = False
        'TabPage15
        Me.TabPage15.BackColor = System.Drawing.Color.Silver
        Me.TabPage15.Controls.Add(Me.TabControl4)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(411, 285)
        Me.TabPage15.TabIndex = 6
        Me.TabPage15.Text = "Legendaries"
        'TabControl4
        Me.TabControl4.Controls.Add(Me.TabPage17)
        Me.TabControl4.Controls.Add(Me.TabPage18)
        Me.TabControl4.Location = New System.Drawing.Point(6, 3)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(399, 276)
        Me.TabControl4.TabIndex = 108
        'TabPage17
        Me.TabPage17.AutoScroll = True
        Me.TabPage17.BackColor = System.Drawing.Color.Silver
        Me.TabPage17.Controls.Add(Me.picLegPrim1)
        Me.TabPage17.Controls.Add(Me.Label71)
        Me.TabPage17.Controls.Add(Me.picLegPrim2)
        Me.TabPage17.Controls.Add(Me.Label73)
        Me.TabPage17.Controls.Add(Me.picLegPrim5)
        Me.TabPage17.Controls.Add(Me.picLegPrim8)
        Me.TabPage17.Controls.Add(Me.Label76)
        Me.TabPage17.Controls.Add(Me.picLegPrim9)
        Me.TabPage17.Controls.Add(Me.picLegPrim6)
        Me.TabPage17.Controls.Add(Me.Label83)
        Me.TabPage17.Controls.Add(Me.Label82)
        Me.TabPage17.Controls.Add(Me.picLegPrim7)
        Me.TabPage17.Controls.Add(Me.Label74)
        Me.TabPage17.Controls.Add(Me.Label81)
        Me.TabPage17.Controls.Add(Me.Label78)
        Me.TabPage17.Controls.Add(Me.picLegPrim3)
        Me.TabPage17.Controls.Add(Me.Label80)
        Me.TabPage17.Controls.Add(Me.picLegPrim4)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(391, 250)
        Me.TabPage17.TabIndex = 0
        Me.TabPage17.Text = "Primaries"
        'picLegPrim1
        Me.picLegPrim1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picLegPrim1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picLegPrim1.Image = My.Resources.legendaryprim_1
        Me.picLegPrim1.Location = New System.Drawing.Point(9, 19)
        Me.picLegPrim1.Name = "picLegPrim1"
        Me.picLegPrim1.Size = New System.Drawing.Size(60, 60)
        Me.picLegPrim1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLegPrim1.TabIndex = 76
        Me.picLegPrim1.TabStop = False
        'Label71
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(160, 101)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(34, 13)
        Me.Label71.TabIndex = 101
        Me.Label71.Text = "DOW"
        'picLegPrim2
        Me.picLegPrim2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picLegPrim2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picLegPrim2.Image = My.Resources.legendaryprim_2
        Me.picLegPrim2.Location = New System.Drawing.Point(86, 19)
        Me.picLegPrim2.Name = "picLegPrim2"
        Me.picLegPrim2.Size = New System.Drawing.Size(60, 60)
        Me.picLegPrim2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLegPrim2.TabIndex = 78
        Me.picLegPrim2.TabStop = False
        'Label73
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(237, 101)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(63, 13)
        Me.Label73.TabIndex = 99
        Me.Label73.Text = "FFA R+D III"
        'picLegPrim5
        Me.picLegPrim5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picLegPrim5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picLegPrim5.Image = My.Resources.legendaryprim_5
        Me.picLegPrim5.Location = New System.Drawing.Point(317, 19)
        Me.picLegPrim5.Name = "picLegPrim5"
        Me.picLegPrim5.Size = New System.Drawing.Size(60, 60)
        Me.picLegPrim5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLegPrim5.TabIndex = 81
        Me.picLegPrim5.TabStop = False
        'picLegPrim8
        Me.picLegPrim8.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picLegPrim8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picLegPrim8.Image = My.Resources.legendaryprim_8
        Me.picLegPrim8.Location = New System.Drawing.Point(163, 117)
        Me.picLegPrim8.Name = "picLegPrim8"
        Me.picLegPrim8.Size = New System.Drawing.Size(60, 60)
        Me.picLegPrim8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLegPrim8.TabIndex = 96
        Me.picLegPrim8.TabStop = False
        'Label76
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(83, 101)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(49, 13)
        Me.Label76.TabIndex = 91
        Me.Label76.Text = "Huntress"
        'picLegPrim9
        Me.picLegPrim9.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picLegPrim9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picLegPrim9.Image = My.Resources.legendaryprim_9
        Me.picLegPrim9.Location = New System.Drawing.Point(240, 117)
        Me.picLegPrim9.Name = "picLegPrim9"
        Me.picLegPrim9.Size = New System.Drawing.Size(60, 60)
        Me.picLegPrim9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLegPrim9.TabIndex = 94
        Me.picLegPrim9.TabStop = False
        'picLegPrim6
        Me.picLegPrim6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picLegPrim6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picLegPrim6.Image = My.Resources.legendaryprim_6
        Me.picLegPrim6.Location = New System.Drawing.Point(9, 117)
        Me.picLegPrim6.Name = "picLegPrim6"
        Me.picLegPrim6.Size = New System.Drawing.Size(60, 60)
        Me.picLegPrim6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLegPrim6.TabIndex = 83
        Me.picLegPrim6.TabStop = False
        'Label83
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(6, 3)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(65, 13)
        Me.Label83.TabIndex = 77
        Me.Label83.Text = "Sitting Duck"
        'Label82
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(314, 4)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(50, 13)
        Me.Label82.TabIndex = 82
        Me.Label82.Text = "Bullshark"
        'picLegPrim7
        Me.picLegPrim7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picLegPrim7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picLegPrim7.Image = My.Resources.legendaryprim_7
        Me.picLegPrim7.Location = New System.Drawing.Point(86, 117)
        Me.picLegPrim7.Name = "picLegPrim7"
        Me.picLegPrim7.Size = New System.Drawing.Size(60, 60)
        Me.picLegPrim7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLegPrim7.TabIndex = 90
        Me.picLegPrim7.TabStop = False
        'Label74
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(237, 3)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(55, 13)
        Me.Label74.TabIndex = 98
        Me.Label74.Text = "True Ogre"
        'Label81
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(83, 3)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(42, 13)
        Me.Label81.TabIndex = 84
        Me.Label81.Text = "Reaper"
        'Label78
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(6, 101)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(34, 13)
        Me.Label78.TabIndex = 87
        Me.Label78.Text = "Ursus"
        'picLegPrim3
        Me.picLegPrim3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picLegPrim3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picLegPrim3.Image = My.Resources.legendaryprim_3
        Me.picLegPrim3.Location = New System.Drawing.Point(163, 19)
        Me.picLegPrim3.Name = "picLegPrim3"
        Me.picLegPrim3.Size = New System.Drawing.Size(60, 60)
        Me.picLegPrim3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLegPrim3.TabIndex = 79
        Me.picLegPrim3.TabStop = False
        'Label80
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(160, 4)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(39, 13)
        Me.Label80.TabIndex = 85
        Me.Label80.Text = "Anubis"
        'picLegPrim4
        Me.picLegPrim4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picLegPrim4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picLegPrim4.Image = My.Resources.legendaryprim_4
        Me.picLegPrim4.Location = New System.Drawing.Point(240, 19)
        Me.picLegPrim4.Name = "picLegPrim4"
        Me.picLegPrim4.Size = New System.Drawing.Size(60, 60)
        Me.picLegPrim4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLegPrim4.TabIndex = 97
        Me.picLegPrim4.TabStop = False
        'TabPage18
        Me.TabPage18.AutoScroll = True
        Me.TabPage18.BackColor = System.Drawing.Color.Silver
        Me.TabPage18.Controls.Add(Me.picLegSec1)
        Me.TabPage18.Controls.Add(Me.Label92)
        Me.TabPage18.Controls.Add(Me.Label79)
        Me.TabPage18.Controls.Add(Me.Label75)
        Me.TabPage18.Controls.Add(Me.Label90)
        Me.TabPage18.Controls.Add(Me.Label77)
        Me.TabPage18.Controls.Add(Me.picLegSec2)
        Me.TabPage18.Controls.Add(Me.picLegSec3)
        Me.TabPage18.Controls.Add(Me.picLegSec4)
        Me.TabPage18.Controls.Add(Me.picLegSec5)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(391, 250)
        Me.TabPage18.TabIndex = 1
        Me.TabPage18.Text = "Secondaries"
        'picLegSec1
        Me.picLegSec1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picLegSec1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picLegSec1.Image = My.Resources.legendarysec_1
        Me.picLegSec1.Location = New System.Drawing.Point(9, 19)
        Me.picLegSec1.Name = "picLegSec1"
        Me.picLegSec1.Size = New System.Drawing.Size(60, 60)
        Me.picLegSec1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLegSec1.TabIndex = 80
        Me.picLegSec1.TabStop = False
        'Label92
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(314, 3)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(69, 13)
        Me.Label92.TabIndex = 107
        Me.Label92.Text = "Showstopper"
        'Label79
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(6, 3)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(63, 13)
        Me.Label79.TabIndex = 86
        Me.Label79.Text = "Commander"
        'Label75
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(160, 3)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(30, 13)
        Me.Label75.TabIndex = 93
        Me.Label75.Text = "UL-3"
        'Label90
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(240, 3)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(68, 13)
        Me.Label90.TabIndex = 105
        Me.Label90.Text = "Mounte SF-9"
        'Label77
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(83, 3)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(36, 13)
        Me.Label77.TabIndex = 89
        Me.Label77.Text = "OCSP"
        'picLegSec2
        Me.picLegSec2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picLegSec2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picLegSec2.Image = My.Resources.legendarysec_2
        Me.picLegSec2.Location = New System.Drawing.Point(86, 19)
        Me.picLegSec2.Name = "picLegSec2"
        Me.picLegSec2.Size = New System.Drawing.Size(60, 60)
        Me.picLegSec2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLegSec2.TabIndex = 88
        Me.picLegSec2.TabStop = False
        'picLegSec3
        Me.picLegSec3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picLegSec3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picLegSec3.Image = My.Resources.legendarysec_3
        Me.picLegSec3.Location = New System.Drawing.Point(163, 19)
        Me.picLegSec3.Name = "picLegSec3"
        Me.picLegSec3.Size = New System.Drawing.Size(60, 60)
        Me.picLegSec3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLegSec3.TabIndex = 92
        Me.picLegSec3.TabStop = False
        'picLegSec4
        Me.picLegSec4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picLegSec4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picLegSec4.Image = My.Resources.legendarysec_4
        Me.picLegSec4.Location = New System.Drawing.Point(240, 19)
        Me.picLegSec4.Name = "picLegSec4"
        Me.picLegSec4.Size = New System.Drawing.Size(60, 60)
        Me.picLegSec4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLegSec4.TabIndex = 102
        Me.picLegSec4.TabStop = False
        'picLegSec5
        Me.picLegSec5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picLegSec5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picLegSec5.Image = My.Resources.legendarysec_5
        Me.picLegSec5.Location = New System.Drawing.Point(317, 19)
        Me.picLegSec5.Name = "picLegSec5"
        Me.picLegSec5.Size = New System.Drawing.Size(60, 60)
        Me.picLegSec5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLegSec5.TabIndex = 104
        Me.picLegSec5.TabStop = False
        'TabPage16
        Me.TabPage16.BackColor = System.Drawing.Color.Silver
        Me.TabPage16.Controls.Add(Me.Label93)
        Me.TabPage16.Controls.Add(Me.Label94)
        Me.TabPage16.Controls.Add(Me.picEx2)
        Me.TabPage16.Controls.Add(Me.picEx1)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(411, 285)
        Me.TabPage16.TabIndex = 7
        Me.TabPage16.Text = "Explosives"
        'Label93
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(99, 3)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(36, 13)
        Me.Label93.TabIndex = 61
        Me.Label93.Text = "OPGL"
        'Label94
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(3, 3)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(49, 13)
        Me.Label94.TabIndex = 59
        Me.Label94.Text = "OSMAW"
        'picEx2
        Me.picEx2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picEx2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picEx2.Image = My.Resources.explosive_2
        Me.picEx2.Location = New System.Drawing.Point(102, 19)
        Me.picEx2.Name = "picEx2"
        Me.picEx2.Size = New System.Drawing.Size(60, 60)
        Me.picEx2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picEx2.TabIndex = 60
        Me.picEx2.TabStop = False
        'picEx1
        Me.picEx1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picEx1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picEx1.Image = My.Resources.explosive_1
        Me.picEx1.Location = New System.Drawing.Point(6, 19)
        Me.picEx1.Name = "picEx1"
        Me.picEx1.Size = New System.Drawing.Size(60, 60)
        Me.picEx1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picEx1.TabIndex = 58
        Me.picEx1.TabStop = False
        'TabPage6
        Me.TabPage6.BackColor = System.Drawing.Color.Silver
        Me.TabPage6.Controls.Add(Me.Label47)
        Me.TabPage6.Controls.Add(Me.Label44)
        Me.TabPage6.Controls.Add(Me.Label45)
        Me.TabPage6.Controls.Add(Me.Label46)
        Me.TabPage6.Controls.Add(Me.Label91)
        Me.TabPage6.Controls.Add(Me.Label36)
        Me.TabPage6.Controls.Add(Me.Label37)
        Me.TabPage6.Controls.Add(Me.picSecondary13)
        Me.TabPage6.Controls.Add(Me.Label38)
        Me.TabPage6.Controls.Add(Me.Label39)
        Me.TabPage6.Controls.Add(Me.Label40)
        Me.TabPage6.Controls.Add(Me.Label41)
        Me.TabPage6.Controls.Add(Me.Label42)
        Me.TabPage6.Controls.Add(Me.Label43)
        Me.TabPage6.Controls.Add(Me.picSecondary12)
        Me.TabPage6.Controls.Add(Me.picSecondary11)
        Me.TabPage6.Controls.Add(Me.picSecondary10)
        Me.TabPage6.Controls.Add(Me.picSecondary9)
        Me.TabPage6.Controls.Add(Me.picSecondary8)
        Me.TabPage6.Controls.Add(Me.picSecondary7)
        Me.TabPage6.Controls.Add(Me.picSecondary6)
        Me.TabPage6.Controls.Add(Me.picSecondary5)
        Me.TabPage6.Controls.Add(Me.picSecondary4)
        Me.TabPage6.Controls.Add(Me.picSecondary3)
        Me.TabPage6.Controls.Add(Me.picSecondary2)
        Me.TabPage6.Controls.Add(Me.picSecondary1)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(432, 324)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "Secondaries"
        'Label47
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(83, 198)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(35, 13)
        Me.Label47.TabIndex = 44
        Me.Label47.Text = "FR0G"
        'Label44
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(3, 198)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(53, 13)
        Me.Label44.TabIndex = 42
        Me.Label44.Text = "Flare Gun"
        'Label45
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(323, 101)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(66, 13)
        Me.Label45.TabIndex = 41
        Me.Label45.Text = "Joker RFP-9"
        'Label46
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(243, 101)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(40, 13)
        Me.Label46.TabIndex = 38
        Me.Label46.Text = "N-FA 9"
        'Label91
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(163, 198)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(73, 13)
        Me.Label91.TabIndex = 106
        Me.Label91.Text = "R-2 Harbinger"
        'Label36
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(163, 101)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(60, 13)
        Me.Label36.TabIndex = 36
        Me.Label36.Text = "S-AS PDW"
        'Label37
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(83, 101)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(59, 13)
        Me.Label37.TabIndex = 35
        Me.Label37.Text = "Colby SNR"
        'picSecondary13
        Me.picSecondary13.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picSecondary13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSecondary13.Image = My.Resources.secondary_13
        Me.picSecondary13.Location = New System.Drawing.Point(166, 214)
        Me.picSecondary13.Name = "picSecondary13"
        Me.picSecondary13.Size = New System.Drawing.Size(60, 60)
        Me.picSecondary13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSecondary13.TabIndex = 103
        Me.picSecondary13.TabStop = False
        'Label38
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(3, 101)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(58, 13)
        Me.Label38.TabIndex = 34
        Me.Label38.Text = "OCA Nano"
        'Label39
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(243, 3)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(65, 13)
        Me.Label39.TabIndex = 33
        Me.Label39.Text = "Obeya FBW"
        'Label40
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(163, 3)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(58, 13)
        Me.Label40.TabIndex = 32
        Me.Label40.Text = "Colby RSA"
        'Label41
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(83, 3)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(68, 13)
        Me.Label41.TabIndex = 31
        Me.Label41.Text = "Colby .45 AP"
        'Label42
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(323, 3)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(83, 13)
        Me.Label42.TabIndex = 27
        Me.Label42.Text = "Obeya FBW-SD"
        'Label43
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(3, 3)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(43, 13)
        Me.Label43.TabIndex = 22
        Me.Label43.Text = "ACT-44"
        'picSecondary12
        Me.picSecondary12.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picSecondary12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSecondary12.Image = My.Resources.secondary_12
        Me.picSecondary12.Location = New System.Drawing.Point(86, 214)
        Me.picSecondary12.Name = "picSecondary12"
        Me.picSecondary12.Size = New System.Drawing.Size(60, 60)
        Me.picSecondary12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSecondary12.TabIndex = 43
        Me.picSecondary12.TabStop = False
        'picSecondary11
        Me.picSecondary11.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picSecondary11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSecondary11.Image = My.Resources.secondary_11
        Me.picSecondary11.Location = New System.Drawing.Point(6, 214)
        Me.picSecondary11.Name = "picSecondary11"
        Me.picSecondary11.Size = New System.Drawing.Size(60, 60)
        Me.picSecondary11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSecondary11.TabIndex = 40
        Me.picSecondary11.TabStop = False
        'picSecondary10
        Me.picSecondary10.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picSecondary10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSecondary10.Image = My.Resources.secondary_10
        Me.picSecondary10.Location = New System.Drawing.Point(326, 117)
        Me.picSecondary10.Name = "picSecondary10"
        Me.picSecondary10.Size = New System.Drawing.Size(60, 60)
        Me.picSecondary10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSecondary10.TabIndex = 39
        Me.picSecondary10.TabStop = False
        'picSecondary9
        Me.picSecondary9.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picSecondary9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSecondary9.Image = My.Resources.secondary_9
        Me.picSecondary9.Location = New System.Drawing.Point(246, 117)
        Me.picSecondary9.Name = "picSecondary9"
        Me.picSecondary9.Size = New System.Drawing.Size(60, 60)
        Me.picSecondary9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSecondary9.TabIndex = 37
        Me.picSecondary9.TabStop = False
        'picSecondary8
        Me.picSecondary8.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picSecondary8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSecondary8.Image = My.Resources.secondary_8
        Me.picSecondary8.Location = New System.Drawing.Point(166, 117)
        Me.picSecondary8.Name = "picSecondary8"
        Me.picSecondary8.Size = New System.Drawing.Size(60, 60)
        Me.picSecondary8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSecondary8.TabIndex = 30
        Me.picSecondary8.TabStop = False
        'picSecondary7
        Me.picSecondary7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picSecondary7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSecondary7.Image = My.Resources.secondary_7
        Me.picSecondary7.Location = New System.Drawing.Point(86, 117)
        Me.picSecondary7.Name = "picSecondary7"
        Me.picSecondary7.Size = New System.Drawing.Size(60, 60)
        Me.picSecondary7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSecondary7.TabIndex = 29
        Me.picSecondary7.TabStop = False
        'picSecondary6
        Me.picSecondary6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picSecondary6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSecondary6.Image = My.Resources.secondary_6
        Me.picSecondary6.Location = New System.Drawing.Point(6, 117)
        Me.picSecondary6.Name = "picSecondary6"
        Me.picSecondary6.Size = New System.Drawing.Size(60, 60)
        Me.picSecondary6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSecondary6.TabIndex = 28
        Me.picSecondary6.TabStop = False
        'picSecondary5
        Me.picSecondary5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picSecondary5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSecondary5.Image = My.Resources.secondary_5
        Me.picSecondary5.Location = New System.Drawing.Point(326, 19)
        Me.picSecondary5.Name = "picSecondary5"
        Me.picSecondary5.Size = New System.Drawing.Size(60, 60)
        Me.picSecondary5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSecondary5.TabIndex = 26
        Me.picSecondary5.TabStop = False
        'picSecondary4
        Me.picSecondary4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picSecondary4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSecondary4.Image = My.Resources.secondary_4
        Me.picSecondary4.Location = New System.Drawing.Point(246, 19)
        Me.picSecondary4.Name = "picSecondary4"
        Me.picSecondary4.Size = New System.Drawing.Size(60, 60)
        Me.picSecondary4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSecondary4.TabIndex = 25
        Me.picSecondary4.TabStop = False
        'picSecondary3
        Me.picSecondary3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picSecondary3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSecondary3.Image = My.Resources.secondary_3
        Me.picSecondary3.Location = New System.Drawing.Point(166, 19)
        Me.picSecondary3.Name = "picSecondary3"
        Me.picSecondary3.Size = New System.Drawing.Size(60, 60)
        Me.picSecondary3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSecondary3.TabIndex = 24
        Me.picSecondary3.TabStop = False
        'picSecondary2
        Me.picSecondary2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picSecondary2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSecondary2.Image = My.Resources.secondary_2
        Me.picSecondary2.Location = New System.Drawing.Point(86, 19)
        Me.picSecondary2.Name = "picSecondary2"
        Me.picSecondary2.Size = New System.Drawing.Size(60, 60)
        Me.picSecondary2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSecondary2.TabIndex = 23
        Me.picSecondary2.TabStop = False
        'picSecondary1
        Me.picSecondary1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picSecondary1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSecondary1.Image = My.Resources.secondary_1
        Me.picSecondary1.Location = New System.Drawing.Point(6, 19)
        Me.picSecondary1.Name = "picSecondary1"
        Me.picSecondary1.Size = New System.Drawing.Size(60, 60)
        Me.picSecondary1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSecondary1.TabIndex = 21
        Me.picSecondary1.TabStop = False
        'TabPage7
        Me.TabPage7.BackColor = System.Drawing.Color.Silver
        Me.TabPage7.Controls.Add(Me.Label54)
        Me.TabPage7.Controls.Add(Me.Label48)
        Me.TabPage7.Controls.Add(Me.Label49)
        Me.TabPage7.Controls.Add(Me.Label50)
        Me.TabPage7.Controls.Add(Me.Label51)
        Me.TabPage7.Controls.Add(Me.Label52)
        Me.TabPage7.Controls.Add(Me.Label53)
        Me.TabPage7.Controls.Add(Me.picNade7)
        Me.TabPage7.Controls.Add(Me.picNade6)
        Me.TabPage7.Controls.Add(Me.picNade5)
        Me.TabPage7.Controls.Add(Me.picNade4)
        Me.TabPage7.Controls.Add(Me.picNade3)
        Me.TabPage7.Controls.Add(Me.picNade2)
        Me.TabPage7.Controls.Add(Me.picNade1)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(432, 324)
        Me.TabPage7.TabIndex = 2
        Me.TabPage7.Text = "Grenades"
        'Label54
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(195, 101)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(64, 13)
        Me.Label54.TabIndex = 48
        Me.Label54.Text = "Percussions"
        'Label48
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(99, 101)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(63, 13)
        Me.Label48.TabIndex = 46
        Me.Label48.Text = "Stun Nades"
        'Label49
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(291, 3)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(36, 13)
        Me.Label49.TabIndex = 45
        Me.Label49.Text = "Bricks"
        'Label50
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(195, 3)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(58, 13)
        Me.Label50.TabIndex = 44
        Me.Label50.Text = "Low Yields"
        'Label51
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(99, 3)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(37, 13)
        Me.Label51.TabIndex = 43
        Me.Label51.Text = "Concs"
        'Label52
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(3, 101)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(38, 13)
        Me.Label52.TabIndex = 41
        Me.Label52.Text = "8-Balls"
        'Label53
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(3, 3)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(33, 13)
        Me.Label53.TabIndex = 36
        Me.Label53.Text = "Frags"
        'picNade7
        Me.picNade7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picNade7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picNade7.Image = My.Resources.nade_7
        Me.picNade7.Location = New System.Drawing.Point(198, 117)
        Me.picNade7.Name = "picNade7"
        Me.picNade7.Size = New System.Drawing.Size(60, 60)
        Me.picNade7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picNade7.TabIndex = 47
        Me.picNade7.TabStop = False
        'picNade6
        Me.picNade6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picNade6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picNade6.Image = My.Resources.nade_6
        Me.picNade6.Location = New System.Drawing.Point(102, 117)
        Me.picNade6.Name = "picNade6"
        Me.picNade6.Size = New System.Drawing.Size(60, 60)
        Me.picNade6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picNade6.TabIndex = 42
        Me.picNade6.TabStop = False
        'picNade5
        Me.picNade5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picNade5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picNade5.Image = My.Resources.nade_5
        Me.picNade5.Location = New System.Drawing.Point(6, 117)
        Me.picNade5.Name = "picNade5"
        Me.picNade5.Size = New System.Drawing.Size(60, 60)
        Me.picNade5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picNade5.TabIndex = 40
        Me.picNade5.TabStop = False
        'picNade4
        Me.picNade4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picNade4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picNade4.Image = My.Resources.nade_4
        Me.picNade4.Location = New System.Drawing.Point(294, 19)
        Me.picNade4.Name = "picNade4"
        Me.picNade4.Size = New System.Drawing.Size(60, 60)
        Me.picNade4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picNade4.TabIndex = 39
        Me.picNade4.TabStop = False
        'picNade3
        Me.picNade3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picNade3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picNade3.Image = My.Resources.nade_3
        Me.picNade3.Location = New System.Drawing.Point(198, 19)
        Me.picNade3.Name = "picNade3"
        Me.picNade3.Size = New System.Drawing.Size(60, 60)
        Me.picNade3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picNade3.TabIndex = 38
        Me.picNade3.TabStop = False
        'picNade2
        Me.picNade2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picNade2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picNade2.Image = My.Resources.nade_2
        Me.picNade2.Location = New System.Drawing.Point(102, 19)
        Me.picNade2.Name = "picNade2"
        Me.picNade2.Size = New System.Drawing.Size(60, 60)
        Me.picNade2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picNade2.TabIndex = 37
        Me.picNade2.TabStop = False
        'picNade1
        Me.picNade1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picNade1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picNade1.Image = My.Resources.nade_1
        Me.picNade1.Location = New System.Drawing.Point(6, 19)
        Me.picNade1.Name = "picNade1"
        Me.picNade1.Size = New System.Drawing.Size(60, 60)
        Me.picNade1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picNade1.TabIndex = 35
        Me.picNade1.TabStop = False
        'TabPage8
        Me.TabPage8.BackColor = System.Drawing.Color.Silver
        Me.TabPage8.Controls.Add(Me.Label65)
        Me.TabPage8.Controls.Add(Me.Label66)
        Me.TabPage8.Controls.Add(Me.Label67)
        Me.TabPage8.Controls.Add(Me.Label68)
        Me.TabPage8.Controls.Add(Me.Label69)
        Me.TabPage8.Controls.Add(Me.Label70)
        Me.TabPage8.Controls.Add(Me.Label62)
        Me.TabPage8.Controls.Add(Me.Label55)
        Me.TabPage8.Controls.Add(Me.Label56)
        Me.TabPage8.Controls.Add(Me.Label57)
        Me.TabPage8.Controls.Add(Me.Label58)
        Me.TabPage8.Controls.Add(Me.Label59)
        Me.TabPage8.Controls.Add(Me.Label60)
        Me.TabPage8.Controls.Add(Me.Label61)
        Me.TabPage8.Controls.Add(Me.picCharBlue6)
        Me.TabPage8.Controls.Add(Me.picCharBlue5)
        Me.TabPage8.Controls.Add(Me.picCharBlue4)
        Me.TabPage8.Controls.Add(Me.picCharBlue3)
        Me.TabPage8.Controls.Add(Me.picCharBlue2)
        Me.TabPage8.Controls.Add(Me.picCharBlue1)
        Me.TabPage8.Controls.Add(Me.picCharGreen8)
        Me.TabPage8.Controls.Add(Me.picCharGreen7)
        Me.TabPage8.Controls.Add(Me.picCharGreen6)
        Me.TabPage8.Controls.Add(Me.picCharGreen5)
        Me.TabPage8.Controls.Add(Me.picCharGreen4)
        Me.TabPage8.Controls.Add(Me.picCharGreen3)
        Me.TabPage8.Controls.Add(Me.picCharGreen2)
        Me.TabPage8.Controls.Add(Me.picCharGreen1)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(432, 324)
        Me.TabPage8.TabIndex = 3
        Me.TabPage8.Text = "Character Mods"
        'Label65
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(99, 240)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(52, 13)
        Me.Label65.TabIndex = 76
        Me.Label65.Text = "Valzipram"
        'Label66
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(291, 161)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(54, 13)
        Me.Label66.TabIndex = 75
        Me.Label66.Text = "Car Surfer"
        'Label67
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(195, 161)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(96, 13)
        Me.Label67.TabIndex = 74
        Me.Label67.Text = "Happy Landings III"
        'Label68
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(99, 161)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(93, 13)
        Me.Label68.TabIndex = 73
        Me.Label68.Text = "Happy Landings II"
        'Label69
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(3, 240)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(71, 13)
        Me.Label69.TabIndex = 71
        Me.Label69.Text = "Hard Landing"
        'Label70
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(3, 161)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(90, 13)
        Me.Label70.TabIndex = 66
        Me.Label70.Text = "Happy Landings I"
        'Label62
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(291, 82)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(49, 13)
        Me.Label62.TabIndex = 64
        Me.Label62.Text = "Kevlar III"
        'Label55
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(195, 82)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(46, 13)
        Me.Label55.TabIndex = 62
        Me.Label55.Text = "Kevlar II"
        'Label56
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(99, 82)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(43, 13)
        Me.Label56.TabIndex = 60
        Me.Label56.Text = "Kevlar I"
        'Label57
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(291, 3)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(62, 13)
        Me.Label57.TabIndex = 59
        Me.Label57.Text = "Flak Jacket"
        'Label58
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(195, 3)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(33, 13)
        Me.Label58.TabIndex = 58
        Me.Label58.Text = "CA III"
        'Label59
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(99, 3)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(30, 13)
        Me.Label59.TabIndex = 57
        Me.Label59.Text = "CA II"
        'Label60
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(3, 82)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(38, 13)
        Me.Label60.TabIndex = 55
        Me.Label60.Text = "Fragile"
        'Label61
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(3, 3)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(27, 13)
        Me.Label61.TabIndex = 50
        Me.Label61.Text = "CA I"
        'picCharBlue6
        Me.picCharBlue6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picCharBlue6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCharBlue6.Image = My.Resources.charmodb_6
        Me.picCharBlue6.Location = New System.Drawing.Point(102, 256)
        Me.picCharBlue6.Name = "picCharBlue6"
        Me.picCharBlue6.Size = New System.Drawing.Size(60, 60)
        Me.picCharBlue6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCharBlue6.TabIndex = 72
        Me.picCharBlue6.TabStop = False
        'picCharBlue5
        Me.picCharBlue5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picCharBlue5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCharBlue5.Image = My.Resources.charmodb_5
        Me.picCharBlue5.Location = New System.Drawing.Point(6, 256)
        Me.picCharBlue5.Name = "picCharBlue5"
        Me.picCharBlue5.Size = New System.Drawing.Size(60, 60)
        Me.picCharBlue5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCharBlue5.TabIndex = 70
        Me.picCharBlue5.TabStop = False
        'picCharBlue4
        Me.picCharBlue4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picCharBlue4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCharBlue4.Image = My.Resources.charmodb_4
        Me.picCharBlue4.Location = New System.Drawing.Point(294, 177)
        Me.picCharBlue4.Name = "picCharBlue4"
        Me.picCharBlue4.Size = New System.Drawing.Size(60, 60)
        Me.picCharBlue4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCharBlue4.TabIndex = 69
        Me.picCharBlue4.TabStop = False
        'picCharBlue3
        Me.picCharBlue3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picCharBlue3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCharBlue3.Image = My.Resources.charmodb_3
        Me.picCharBlue3.Location = New System.Drawing.Point(198, 177)
        Me.picCharBlue3.Name = "picCharBlue3"
        Me.picCharBlue3.Size = New System.Drawing.Size(60, 60)
        Me.picCharBlue3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCharBlue3.TabIndex = 68
        Me.picCharBlue3.TabStop = False
        'picCharBlue2
        Me.picCharBlue2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picCharBlue2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCharBlue2.Image = My.Resources.charmodb_2
        Me.picCharBlue2.Location = New System.Drawing.Point(102, 177)
        Me.picCharBlue2.Name = "picCharBlue2"
        Me.picCharBlue2.Size = New System.Drawing.Size(60, 60)
        Me.picCharBlue2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCharBlue2.TabIndex = 67
        Me.picCharBlue2.TabStop = False
        'picCharBlue1
        Me.picCharBlue1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picCharBlue1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCharBlue1.Image = My.Resources.charmodb_1
        Me.picCharBlue1.Location = New System.Drawing.Point(6, 177)
        Me.picCharBlue1.Name = "picCharBlue1"
        Me.picCharBlue1.Size = New System.Drawing.Size(60, 60)
        Me.picCharBlue1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCharBlue1.TabIndex = 65
        Me.picCharBlue1.TabStop = False
        'picCharGreen8
        Me.picCharGreen8.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picCharGreen8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCharGreen8.Image = My.Resources.charmod_8
        Me.picCharGreen8.Location = New System.Drawing.Point(294, 98)
        Me.picCharGreen8.Name = "picCharGreen8"
        Me.picCharGreen8.Size = New System.Drawing.Size(60, 60)
        Me.picCharGreen8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCharGreen8.TabIndex = 63
        Me.picCharGreen8.TabStop = False
        'picCharGreen7
        Me.picCharGreen7.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picCharGreen7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCharGreen7.Image = My.Resources.charmod_7
        Me.picCharGreen7.Location = New System.Drawing.Point(198, 98)
        Me.picCharGreen7.Name = "picCharGreen7"
        Me.picCharGreen7.Size = New System.Drawing.Size(60, 60)
        Me.picCharGreen7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCharGreen7.TabIndex = 61
        Me.picCharGreen7.TabStop = False
        'picCharGreen6
        Me.picCharGreen6.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picCharGreen6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCharGreen6.Image = My.Resources.charmod_6
        Me.picCharGreen6.Location = New System.Drawing.Point(102, 98)
        Me.picCharGreen6.Name = "picCharGreen6"
        Me.picCharGreen6.Size = New System.Drawing.Size(60, 60)
        Me.picCharGreen6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCharGreen6.TabIndex = 56
        Me.picCharGreen6.TabStop = False
        'picCharGreen5
        Me.picCharGreen5.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picCharGreen5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCharGreen5.Image = My.Resources.charmod_5
        Me.picCharGreen5.Location = New System.Drawing.Point(6, 98)
        Me.picCharGreen5.Name = "picCharGreen5"
        Me.picCharGreen5.Size = New System.Drawing.Size(60, 60)
        Me.picCharGreen5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCharGreen5.TabIndex = 54
        Me.picCharGreen5.TabStop = False
        'picCharGreen4
        Me.picCharGreen4.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picCharGreen4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCharGreen4.Image = My.Resources.charmod_4
        Me.picCharGreen4.Location = New System.Drawing.Point(294, 19)
        Me.picCharGreen4.Name = "picCharGreen4"
        Me.picCharGreen4.Size = New System.Drawing.Size(60, 60)
        Me.picCharGreen4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCharGreen4.TabIndex = 53
        Me.picCharGreen4.TabStop = False
        'picCharGreen3
        Me.picCharGreen3.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picCharGreen3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCharGreen3.Image = My.Resources.charmod_3
        Me.picCharGreen3.Location = New System.Drawing.Point(198, 19)
        Me.picCharGreen3.Name = "picCharGreen3"
        Me.picCharGreen3.Size = New System.Drawing.Size(60, 60)
        Me.picCharGreen3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCharGreen3.TabIndex = 52
        Me.picCharGreen3.TabStop = False
        'picCharGreen2
        Me.picCharGreen2.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picCharGreen2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCharGreen2.Image = My.Resources.charmod_2
        Me.picCharGreen2.Location = New System.Drawing.Point(102, 19)
        Me.picCharGreen2.Name = "picCharGreen2"
        Me.picCharGreen2.Size = New System.Drawing.Size(60, 60)
        Me.picCharGreen2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCharGreen2.TabIndex = 51
        Me.picCharGreen2.TabStop = False
        'picCharGreen1
        Me.picCharGreen1.BackgroundImage = My.Resources.Background_ModBorderSelectedThick
        Me.picCharGreen1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCharGreen1.Image = My.Resources.charmod_1
        Me.picCharGreen1.Location = New System.Drawing.Point(6, 19)
        Me.picCharGreen1.Name = "picCharGreen1"
        Me.picCharGreen1.Size = New System.Drawing.Size(60, 60)
        Me.picCharGreen1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCharGreen1.TabIndex = 49
        Me.picCharGreen1.TabStop = False
        'ButtonNoR195
        Me.ButtonNoR195.Font = New System.Drawing.Font("Drawing Blood", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNoR195.ForeColor = System.Drawing.Color.DarkRed
        Me.ButtonNoR195.Location = New System.Drawing.Point(12, 540)
        Me.ButtonNoR195.Name = "ButtonNoR195"
        Me.ButtonNoR195.Size = New System.Drawing.Size(147, 33)
        Me.ButtonNoR195.TabIndex = 14
        Me.ButtonNoR195.Text = "No R195 Mods"
        Me.ButtonNoR195.UseVisualStyleBackColor = True
        'picHardMode
        Me.picHardMode.Image = My.Resources.hardmode
        Me.picHardMode.Location = New System.Drawing.Point(165, 578)
        Me.picHardMode.Name = "picHardMode"
        Me.picHardMode.Size = New System.Drawing.Size(131, 33)
        Me.picHardMode.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picHardMode.TabIndex = 17
        Me.picHardMode.TabStop = False
        'picChallenges
        Me.picChallenges.Image = My.Resources.challenges
        Me.picChallenges.Location = New System.Drawing.Point(165, 540)
        Me.picChallenges.Name = "picChallenges"
        Me.picChallenges.Size = New System.Drawing.Size(131, 32)
        Me.picChallenges.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picChallenges.TabIndex = 16
        Me.picChallenges.TabStop = False
        'picEmptyMods
        Me.picEmptyMods.Image = My.Resources.emptymods
        Me.picEmptyMods.Location = New System.Drawing.Point(12, 579)
        Me.picEmptyMods.Name = "picEmptyMods"
        Me.picEmptyMods.Size = New System.Drawing.Size(147, 32)
        Me.picEmptyMods.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picEmptyMods.TabIndex = 15
        Me.picEmptyMods.TabStop = False
        'Form2
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(459, 627)
        Me.Controls.Add(Me.picHardMode)
        Me.Controls.Add(Me.picChallenges)
        Me.Controls.Add(Me.picEmptyMods)
        Me.Controls.Add(Me.ButtonNoR195)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(475, 666)
        Me.MinimumSize = New System.Drawing.Size(475, 666)
        Me.Name = "Form2"
        Me.Text = "Inventory"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.picModP4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picModP5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picModP1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picModP2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picModP3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.picModY5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picModY6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picModY7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picModY1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picModY2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picModY3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picModY4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.picModR7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picModR8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picModR9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picModR4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picModR5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picModR6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picModR10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picModR1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picModR2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picModR3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.picModB7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picModB8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picModB9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picModB4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picModB5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picModB6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picModB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picModB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picModB3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        CType(Me.picAss11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAss10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAss9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAss8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAss7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAss6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAss5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAss4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAss3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAss2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAss1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        CType(Me.picLMG7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLMG6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLMG5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLMG4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLMG3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLMG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLMG1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        CType(Me.picRifle6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRifle5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRifle4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRifle3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRifle2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRifle1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        CType(Me.picShot5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picShot4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picShot3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picShot2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picShot1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        CType(Me.picSMG10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSMG9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSMG8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSMG7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSMG6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSMG5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSMG4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSMG3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSMG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSMG1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        CType(Me.picSniper5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSniper4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSniper3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSniper2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSniper1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage15.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        CType(Me.picLegPrim1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLegPrim2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLegPrim5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLegPrim8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLegPrim9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLegPrim6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLegPrim7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLegPrim3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLegPrim4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage18.PerformLayout()
        CType(Me.picLegSec1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLegSec2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLegSec3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLegSec4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLegSec5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        CType(Me.picEx2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEx1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.picSecondary13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSecondary12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSecondary11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSecondary10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSecondary9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSecondary8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSecondary7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSecondary6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSecondary5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSecondary4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSecondary3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSecondary2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSecondary1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.picNade7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNade6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNade5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNade4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNade3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNade2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNade1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.picCharBlue6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCharBlue5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCharBlue4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCharBlue3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCharBlue2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCharBlue1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCharGreen8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCharGreen7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCharGreen6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCharGreen5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCharGreen4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCharGreen3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCharGreen2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCharGreen1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHardMode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChallenges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEmptyMods, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
