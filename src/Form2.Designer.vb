<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.GetTheXBOX360VersionVerySoonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PictureBox150 = New System.Windows.Forms.PictureBox()
        Me.PictureBox173 = New System.Windows.Forms.PictureBox()
        Me.PictureBox151 = New System.Windows.Forms.PictureBox()
        Me.PictureBox157 = New System.Windows.Forms.PictureBox()
        Me.PictureBox169 = New System.Windows.Forms.PictureBox()
        Me.PictureBox171 = New System.Windows.Forms.PictureBox()
        Me.PictureBox158 = New System.Windows.Forms.PictureBox()
        Me.PictureBox175 = New System.Windows.Forms.PictureBox()
        Me.PictureBox161 = New System.Windows.Forms.PictureBox()
        Me.PictureBox176 = New System.Windows.Forms.PictureBox()
        Me.PictureBox162 = New System.Windows.Forms.PictureBox()
        Me.PictureBox187 = New System.Windows.Forms.PictureBox()
        Me.PictureBox190 = New System.Windows.Forms.PictureBox()
        Me.PictureBox180 = New System.Windows.Forms.PictureBox()
        Me.PictureBox177 = New System.Windows.Forms.PictureBox()
        Me.PictureBox205 = New System.Windows.Forms.PictureBox()
        Me.PictureBox210 = New System.Windows.Forms.PictureBox()
        Me.PictureBox211 = New System.Windows.Forms.PictureBox()
        Me.PictureBox141 = New System.Windows.Forms.PictureBox()
        Me.PictureBox145 = New System.Windows.Forms.PictureBox()
        Me.PictureBox146 = New System.Windows.Forms.PictureBox()
        Me.PictureBox148 = New System.Windows.Forms.PictureBox()
        Me.PictureBox160 = New System.Windows.Forms.PictureBox()
        Me.PictureBox163 = New System.Windows.Forms.PictureBox()
        Me.PictureBox164 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox174 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBox188 = New System.Windows.Forms.PictureBox()
        Me.PictureBox189 = New System.Windows.Forms.PictureBox()
        Me.PictureBox202 = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox128 = New System.Windows.Forms.PictureBox()
        Me.PictureBox129 = New System.Windows.Forms.PictureBox()
        Me.PictureBox130 = New System.Windows.Forms.PictureBox()
        Me.PictureBox134 = New System.Windows.Forms.PictureBox()
        Me.PictureBox135 = New System.Windows.Forms.PictureBox()
        Me.PictureBox136 = New System.Windows.Forms.PictureBox()
        Me.PictureBox137 = New System.Windows.Forms.PictureBox()
        Me.PictureBox133 = New System.Windows.Forms.PictureBox()
        Me.PictureBox123 = New System.Windows.Forms.PictureBox()
        Me.PictureBox122 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox142 = New System.Windows.Forms.PictureBox()
        Me.PictureBox126 = New System.Windows.Forms.PictureBox()
        Me.PictureBox119 = New System.Windows.Forms.PictureBox()
        Me.PictureBox117 = New System.Windows.Forms.PictureBox()
        Me.PictureBox116 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox115 = New System.Windows.Forms.PictureBox()
        Me.PictureBox114 = New System.Windows.Forms.PictureBox()
        Me.PictureBox113 = New System.Windows.Forms.PictureBox()
        Me.PictureBox108 = New System.Windows.Forms.PictureBox()
        Me.PictureBox107 = New System.Windows.Forms.PictureBox()
        Me.PictureBox106 = New System.Windows.Forms.PictureBox()
        Me.PictureBox105 = New System.Windows.Forms.PictureBox()
        Me.PictureBox104 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox97 = New System.Windows.Forms.PictureBox()
        Me.PictureBox93 = New System.Windows.Forms.PictureBox()
        Me.PictureBox90 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox62 = New System.Windows.Forms.PictureBox()
        Me.PictureBox61 = New System.Windows.Forms.PictureBox()
        Me.PictureBox60 = New System.Windows.Forms.PictureBox()
        Me.PictureBox59 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox50 = New System.Windows.Forms.PictureBox()
        Me.PictureBox49 = New System.Windows.Forms.PictureBox()
        Me.PictureBox48 = New System.Windows.Forms.PictureBox()
        Me.PictureBox47 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox68 = New System.Windows.Forms.PictureBox()
        Me.PictureBox51 = New System.Windows.Forms.PictureBox()
        Me.PictureBox67 = New System.Windows.Forms.PictureBox()
        Me.PictureBox74 = New System.Windows.Forms.PictureBox()
        Me.PictureBox52 = New System.Windows.Forms.PictureBox()
        Me.PictureBox72 = New System.Windows.Forms.PictureBox()
        Me.PictureBox73 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox81 = New System.Windows.Forms.PictureBox()
        Me.PictureBox86 = New System.Windows.Forms.PictureBox()
        Me.PictureBox89 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox121 = New System.Windows.Forms.PictureBox()
        Me.PictureBox124 = New System.Windows.Forms.PictureBox()
        Me.PictureBox132 = New System.Windows.Forms.PictureBox()
        Me.PictureBox143 = New System.Windows.Forms.PictureBox()
        Me.PictureBox144 = New System.Windows.Forms.PictureBox()
        Me.PictureBox147 = New System.Windows.Forms.PictureBox()
        Me.PictureBox149 = New System.Windows.Forms.PictureBox()
        Me.PictureBox96 = New System.Windows.Forms.PictureBox()
        Me.PictureBox103 = New System.Windows.Forms.PictureBox()
        Me.PictureBox112 = New System.Windows.Forms.PictureBox()
        Me.PictureBox56 = New System.Windows.Forms.PictureBox()
        Me.PictureBox57 = New System.Windows.Forms.PictureBox()
        Me.PictureBox70 = New System.Windows.Forms.PictureBox()
        Me.PictureBox83 = New System.Windows.Forms.PictureBox()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.PictureBox38 = New System.Windows.Forms.PictureBox()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.PictureBox44 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.PictureBox40 = New System.Windows.Forms.PictureBox()
        Me.PictureBox42 = New System.Windows.Forms.PictureBox()
        Me.PictureBox43 = New System.Windows.Forms.PictureBox()
        Me.PictureBox45 = New System.Windows.Forms.PictureBox()
        Me.PictureBox46 = New System.Windows.Forms.PictureBox()
        Me.PictureBox58 = New System.Windows.Forms.PictureBox()
        Me.PictureBox63 = New System.Windows.Forms.PictureBox()
        Me.PictureBox69 = New System.Windows.Forms.PictureBox()
        Me.PictureBox71 = New System.Windows.Forms.PictureBox()
        Me.PictureBox80 = New System.Windows.Forms.PictureBox()
        Me.PictureBox82 = New System.Windows.Forms.PictureBox()
        Me.PictureBox84 = New System.Windows.Forms.PictureBox()
        Me.PictureBox85 = New System.Windows.Forms.PictureBox()
        Me.PictureBox87 = New System.Windows.Forms.PictureBox()
        Me.PictureBox88 = New System.Windows.Forms.PictureBox()
        Me.PictureBox91 = New System.Windows.Forms.PictureBox()
        Me.PictureBox92 = New System.Windows.Forms.PictureBox()
        Me.PictureBox94 = New System.Windows.Forms.PictureBox()
        Me.PictureBox95 = New System.Windows.Forms.PictureBox()
        Me.PictureBox101 = New System.Windows.Forms.PictureBox()
        Me.PictureBox102 = New System.Windows.Forms.PictureBox()
        Me.PictureBox118 = New System.Windows.Forms.PictureBox()
        Me.PictureBox192 = New System.Windows.Forms.PictureBox()
        Me.PictureBox193 = New System.Windows.Forms.PictureBox()
        Me.PictureBox125 = New System.Windows.Forms.PictureBox()
        Me.PictureBox131 = New System.Windows.Forms.PictureBox()
        Me.PictureBox201 = New System.Windows.Forms.PictureBox()
        Me.PictureBox217 = New System.Windows.Forms.PictureBox()
        Me.PictureBox120 = New System.Windows.Forms.PictureBox()
        Me.PictureBox218 = New System.Windows.Forms.PictureBox()
        Me.PictureBox220 = New System.Windows.Forms.PictureBox()
        Me.PictureBox222 = New System.Windows.Forms.PictureBox()
        Me.PictureBox127 = New System.Windows.Forms.PictureBox()
        Me.PictureBox159 = New System.Windows.Forms.PictureBox()
        Me.PictureBox168 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox201, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox218, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox168, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GetTheXBOX360VersionVerySoonToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(663, 25)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'GetTheXBOX360VersionVerySoonToolStripMenuItem
        '
        Me.GetTheXBOX360VersionVerySoonToolStripMenuItem.Enabled = False
        Me.GetTheXBOX360VersionVerySoonToolStripMenuItem.Image = CType(resources.GetObject("GetTheXBOX360VersionVerySoonToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GetTheXBOX360VersionVerySoonToolStripMenuItem.Name = "GetTheXBOX360VersionVerySoonToolStripMenuItem"
        Me.GetTheXBOX360VersionVerySoonToolStripMenuItem.Size = New System.Drawing.Size(263, 21)
        Me.GetTheXBOX360VersionVerySoonToolStripMenuItem.Text = "Get the XBOX 360 Version (Very soon!)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.Silver
        Me.Label20.Location = New System.Drawing.Point(-35, 475)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(739, 13)
        Me.Label20.TabIndex = 593
        Me.Label20.Text = "____________________________________________________________________________________" &
    "______________________________"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(544, 500)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(107, 33)
        Me.Button1.TabIndex = 592
        Me.Button1.Text = "Previous Page"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Silver
        Me.Label19.Location = New System.Drawing.Point(-3, 325)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(739, 13)
        Me.Label19.TabIndex = 591
        Me.Label19.Text = "____________________________________________________________________________________" &
    "______________________________"
        '
        'PictureBox150
        '
        Me.PictureBox150.BackgroundImage = CType(resources.GetObject("PictureBox150.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox150.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox150.Location = New System.Drawing.Point(268, 455)
        Me.PictureBox150.Name = "PictureBox150"
        Me.PictureBox150.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox150.TabIndex = 590
        Me.PictureBox150.TabStop = False
        '
        'PictureBox173
        '
        Me.PictureBox173.BackgroundImage = My.Resources.Resources.l2
        Me.PictureBox173.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox173.Location = New System.Drawing.Point(381, 455)
        Me.PictureBox173.Name = "PictureBox173"
        Me.PictureBox173.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox173.TabIndex = 589
        Me.PictureBox173.TabStop = False
        '
        'PictureBox151
        '
        Me.PictureBox151.BackgroundImage = My.Resources.Resources.d
        Me.PictureBox151.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox151.Location = New System.Drawing.Point(238, 432)
        Me.PictureBox151.Name = "PictureBox151"
        Me.PictureBox151.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox151.TabIndex = 587
        Me.PictureBox151.TabStop = False
        '
        'PictureBox157
        '
        Me.PictureBox157.BackgroundImage = My.Resources.Resources.l2
        Me.PictureBox157.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox157.Location = New System.Drawing.Point(351, 455)
        Me.PictureBox157.Name = "PictureBox157"
        Me.PictureBox157.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox157.TabIndex = 586
        Me.PictureBox157.TabStop = False
        '
        'PictureBox169
        '
        Me.PictureBox169.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox169.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox169.Location = New System.Drawing.Point(321, 455)
        Me.PictureBox169.Name = "PictureBox169"
        Me.PictureBox169.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox169.TabIndex = 584
        Me.PictureBox169.TabStop = False
        '
        'PictureBox171
        '
        Me.PictureBox171.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox171.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox171.Location = New System.Drawing.Point(291, 455)
        Me.PictureBox171.Name = "PictureBox171"
        Me.PictureBox171.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox171.TabIndex = 583
        Me.PictureBox171.TabStop = False
        '
        'PictureBox158
        '
        Me.PictureBox158.BackgroundImage = CType(resources.GetObject("PictureBox158.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox158.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox158.Location = New System.Drawing.Point(441, 455)
        Me.PictureBox158.Name = "PictureBox158"
        Me.PictureBox158.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox158.TabIndex = 582
        Me.PictureBox158.TabStop = False
        '
        'PictureBox175
        '
        Me.PictureBox175.BackgroundImage = CType(resources.GetObject("PictureBox175.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox175.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox175.Location = New System.Drawing.Point(383, 432)
        Me.PictureBox175.Name = "PictureBox175"
        Me.PictureBox175.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox175.TabIndex = 581
        Me.PictureBox175.TabStop = False
        '
        'PictureBox161
        '
        Me.PictureBox161.BackgroundImage = My.Resources.Resources.r2
        Me.PictureBox161.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox161.Location = New System.Drawing.Point(353, 432)
        Me.PictureBox161.Name = "PictureBox161"
        Me.PictureBox161.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox161.TabIndex = 580
        Me.PictureBox161.TabStop = False
        '
        'PictureBox176
        '
        Me.PictureBox176.BackgroundImage = CType(resources.GetObject("PictureBox176.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox176.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox176.Location = New System.Drawing.Point(344, 409)
        Me.PictureBox176.Name = "PictureBox176"
        Me.PictureBox176.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox176.TabIndex = 579
        Me.PictureBox176.TabStop = False
        '
        'PictureBox162
        '
        Me.PictureBox162.BackgroundImage = CType(resources.GetObject("PictureBox162.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox162.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox162.Location = New System.Drawing.Point(330, 432)
        Me.PictureBox162.Name = "PictureBox162"
        Me.PictureBox162.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox162.TabIndex = 578
        Me.PictureBox162.TabStop = False
        '
        'PictureBox187
        '
        Me.PictureBox187.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox187.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox187.Location = New System.Drawing.Point(374, 409)
        Me.PictureBox187.Name = "PictureBox187"
        Me.PictureBox187.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox187.TabIndex = 575
        Me.PictureBox187.TabStop = False
        '
        'PictureBox190
        '
        Me.PictureBox190.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox190.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox190.Location = New System.Drawing.Point(434, 409)
        Me.PictureBox190.Name = "PictureBox190"
        Me.PictureBox190.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox190.TabIndex = 574
        Me.PictureBox190.TabStop = False
        '
        'PictureBox180
        '
        Me.PictureBox180.BackgroundImage = My.Resources.Resources.r2
        Me.PictureBox180.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox180.Location = New System.Drawing.Point(404, 409)
        Me.PictureBox180.Name = "PictureBox180"
        Me.PictureBox180.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox180.TabIndex = 573
        Me.PictureBox180.TabStop = False
        '
        'PictureBox177
        '
        Me.PictureBox177.BackgroundImage = CType(resources.GetObject("PictureBox177.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox177.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox177.Location = New System.Drawing.Point(261, 409)
        Me.PictureBox177.Name = "PictureBox177"
        Me.PictureBox177.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox177.TabIndex = 572
        Me.PictureBox177.TabStop = False
        '
        'PictureBox205
        '
        Me.PictureBox205.BackgroundImage = CType(resources.GetObject("PictureBox205.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox205.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox205.Location = New System.Drawing.Point(261, 386)
        Me.PictureBox205.Name = "PictureBox205"
        Me.PictureBox205.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox205.TabIndex = 566
        Me.PictureBox205.TabStop = False
        '
        'PictureBox210
        '
        Me.PictureBox210.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox210.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox210.Location = New System.Drawing.Point(420, 386)
        Me.PictureBox210.Name = "PictureBox210"
        Me.PictureBox210.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox210.TabIndex = 563
        Me.PictureBox210.TabStop = False
        '
        'PictureBox211
        '
        Me.PictureBox211.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox211.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox211.Location = New System.Drawing.Point(344, 386)
        Me.PictureBox211.Name = "PictureBox211"
        Me.PictureBox211.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox211.TabIndex = 562
        Me.PictureBox211.TabStop = False
        '
        'PictureBox141
        '
        Me.PictureBox141.BackgroundImage = CType(resources.GetObject("PictureBox141.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox141.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox141.Location = New System.Drawing.Point(284, 432)
        Me.PictureBox141.Name = "PictureBox141"
        Me.PictureBox141.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox141.TabIndex = 559
        Me.PictureBox141.TabStop = False
        '
        'PictureBox145
        '
        Me.PictureBox145.BackgroundImage = CType(resources.GetObject("PictureBox145.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox145.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox145.Location = New System.Drawing.Point(261, 432)
        Me.PictureBox145.Name = "PictureBox145"
        Me.PictureBox145.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox145.TabIndex = 558
        Me.PictureBox145.TabStop = False
        '
        'PictureBox146
        '
        Me.PictureBox146.BackgroundImage = CType(resources.GetObject("PictureBox146.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox146.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox146.Location = New System.Drawing.Point(307, 432)
        Me.PictureBox146.Name = "PictureBox146"
        Me.PictureBox146.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox146.TabIndex = 557
        Me.PictureBox146.TabStop = False
        '
        'PictureBox148
        '
        Me.PictureBox148.BackgroundImage = CType(resources.GetObject("PictureBox148.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox148.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox148.Location = New System.Drawing.Point(450, 386)
        Me.PictureBox148.Name = "PictureBox148"
        Me.PictureBox148.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox148.TabIndex = 556
        Me.PictureBox148.TabStop = False
        '
        'PictureBox160
        '
        Me.PictureBox160.BackgroundImage = CType(resources.GetObject("PictureBox160.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox160.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox160.Location = New System.Drawing.Point(321, 409)
        Me.PictureBox160.Name = "PictureBox160"
        Me.PictureBox160.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox160.TabIndex = 552
        Me.PictureBox160.TabStop = False
        '
        'PictureBox163
        '
        Me.PictureBox163.BackgroundImage = CType(resources.GetObject("PictureBox163.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox163.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox163.Location = New System.Drawing.Point(314, 386)
        Me.PictureBox163.Name = "PictureBox163"
        Me.PictureBox163.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox163.TabIndex = 551
        Me.PictureBox163.TabStop = False
        '
        'PictureBox164
        '
        Me.PictureBox164.BackgroundImage = CType(resources.GetObject("PictureBox164.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox164.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox164.Location = New System.Drawing.Point(291, 409)
        Me.PictureBox164.Name = "PictureBox164"
        Me.PictureBox164.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox164.TabIndex = 550
        Me.PictureBox164.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(14, 455)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(154, 17)
        Me.Label14.TabIndex = 549
        Me.Label14.Text = "Change weather (9 levels)"
        '
        'PictureBox174
        '
        Me.PictureBox174.BackgroundImage = CType(resources.GetObject("PictureBox174.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox174.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox174.Location = New System.Drawing.Point(238, 386)
        Me.PictureBox174.Name = "PictureBox174"
        Me.PictureBox174.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox174.TabIndex = 543
        Me.PictureBox174.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(14, 432)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(131, 17)
        Me.Label15.TabIndex = 542
        Me.Label15.Text = "Slow Motion (3 levels)"
        '
        'PictureBox188
        '
        Me.PictureBox188.BackgroundImage = CType(resources.GetObject("PictureBox188.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox188.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox188.Location = New System.Drawing.Point(374, 386)
        Me.PictureBox188.Name = "PictureBox188"
        Me.PictureBox188.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox188.TabIndex = 538
        Me.PictureBox188.TabStop = False
        '
        'PictureBox189
        '
        Me.PictureBox189.BackgroundImage = CType(resources.GetObject("PictureBox189.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox189.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox189.Location = New System.Drawing.Point(397, 386)
        Me.PictureBox189.Name = "PictureBox189"
        Me.PictureBox189.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox189.TabIndex = 537
        Me.PictureBox189.TabStop = False
        '
        'PictureBox202
        '
        Me.PictureBox202.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox202.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox202.Location = New System.Drawing.Point(284, 386)
        Me.PictureBox202.Name = "PictureBox202"
        Me.PictureBox202.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox202.TabIndex = 530
        Me.PictureBox202.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(14, 409)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(91, 17)
        Me.Label16.TabIndex = 527
        Me.Label16.Text = "Juking Vehicles"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(14, 386)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(81, 17)
        Me.Label17.TabIndex = 519
        Me.Label17.Text = "Moon gravity"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(12, 343)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(230, 25)
        Me.Label18.TabIndex = 518
        Me.Label18.Text = "Cheats for the Gameworld:"
        '
        'PictureBox128
        '
        Me.PictureBox128.BackgroundImage = CType(resources.GetObject("PictureBox128.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox128.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox128.Location = New System.Drawing.Point(374, 285)
        Me.PictureBox128.Name = "PictureBox128"
        Me.PictureBox128.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox128.TabIndex = 516
        Me.PictureBox128.TabStop = False
        '
        'PictureBox129
        '
        Me.PictureBox129.BackgroundImage = CType(resources.GetObject("PictureBox129.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox129.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox129.Location = New System.Drawing.Point(268, 147)
        Me.PictureBox129.Name = "PictureBox129"
        Me.PictureBox129.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox129.TabIndex = 515
        Me.PictureBox129.TabStop = False
        '
        'PictureBox130
        '
        Me.PictureBox130.BackgroundImage = CType(resources.GetObject("PictureBox130.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox130.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox130.Location = New System.Drawing.Point(261, 285)
        Me.PictureBox130.Name = "PictureBox130"
        Me.PictureBox130.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox130.TabIndex = 514
        Me.PictureBox130.TabStop = False
        '
        'PictureBox134
        '
        Me.PictureBox134.BackgroundImage = My.Resources.Resources.r2
        Me.PictureBox134.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox134.Location = New System.Drawing.Point(475, 216)
        Me.PictureBox134.Name = "PictureBox134"
        Me.PictureBox134.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox134.TabIndex = 513
        Me.PictureBox134.TabStop = False
        '
        'PictureBox135
        '
        Me.PictureBox135.BackgroundImage = CType(resources.GetObject("PictureBox135.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox135.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox135.Location = New System.Drawing.Point(445, 216)
        Me.PictureBox135.Name = "PictureBox135"
        Me.PictureBox135.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox135.TabIndex = 512
        Me.PictureBox135.TabStop = False
        '
        'PictureBox136
        '
        Me.PictureBox136.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox136.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox136.Location = New System.Drawing.Point(427, 124)
        Me.PictureBox136.Name = "PictureBox136"
        Me.PictureBox136.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox136.TabIndex = 511
        Me.PictureBox136.TabStop = False
        '
        'PictureBox137
        '
        Me.PictureBox137.BackgroundImage = My.Resources.Resources.l2
        Me.PictureBox137.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox137.Location = New System.Drawing.Point(413, 308)
        Me.PictureBox137.Name = "PictureBox137"
        Me.PictureBox137.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox137.TabIndex = 510
        Me.PictureBox137.TabStop = False
        '
        'PictureBox133
        '
        Me.PictureBox133.BackgroundImage = CType(resources.GetObject("PictureBox133.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox133.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox133.Location = New System.Drawing.Point(480, 262)
        Me.PictureBox133.Name = "PictureBox133"
        Me.PictureBox133.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox133.TabIndex = 508
        Me.PictureBox133.TabStop = False
        '
        'PictureBox123
        '
        Me.PictureBox123.BackgroundImage = CType(resources.GetObject("PictureBox123.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox123.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox123.Location = New System.Drawing.Point(261, 239)
        Me.PictureBox123.Name = "PictureBox123"
        Me.PictureBox123.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox123.TabIndex = 506
        Me.PictureBox123.TabStop = False
        '
        'PictureBox122
        '
        Me.PictureBox122.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox122.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox122.Location = New System.Drawing.Point(519, 170)
        Me.PictureBox122.Name = "PictureBox122"
        Me.PictureBox122.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox122.TabIndex = 505
        Me.PictureBox122.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(14, 308)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(52, 17)
        Me.Label12.TabIndex = 504
        Me.Label12.Text = "Buzzard"
        '
        'PictureBox142
        '
        Me.PictureBox142.BackgroundImage = CType(resources.GetObject("PictureBox142.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox142.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox142.Location = New System.Drawing.Point(344, 262)
        Me.PictureBox142.Name = "PictureBox142"
        Me.PictureBox142.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox142.TabIndex = 503
        Me.PictureBox142.TabStop = False
        '
        'PictureBox126
        '
        Me.PictureBox126.BackgroundImage = CType(resources.GetObject("PictureBox126.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox126.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox126.Location = New System.Drawing.Point(353, 216)
        Me.PictureBox126.Name = "PictureBox126"
        Me.PictureBox126.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox126.TabIndex = 502
        Me.PictureBox126.TabStop = False
        '
        'PictureBox119
        '
        Me.PictureBox119.BackgroundImage = CType(resources.GetObject("PictureBox119.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox119.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox119.Location = New System.Drawing.Point(330, 216)
        Me.PictureBox119.Name = "PictureBox119"
        Me.PictureBox119.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox119.TabIndex = 501
        Me.PictureBox119.TabStop = False
        '
        'PictureBox117
        '
        Me.PictureBox117.BackgroundImage = CType(resources.GetObject("PictureBox117.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox117.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox117.Location = New System.Drawing.Point(238, 285)
        Me.PictureBox117.Name = "PictureBox117"
        Me.PictureBox117.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox117.TabIndex = 500
        Me.PictureBox117.TabStop = False
        '
        'PictureBox116
        '
        Me.PictureBox116.BackgroundImage = CType(resources.GetObject("PictureBox116.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox116.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox116.Location = New System.Drawing.Point(261, 262)
        Me.PictureBox116.Name = "PictureBox116"
        Me.PictureBox116.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox116.TabIndex = 499
        Me.PictureBox116.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(14, 285)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(44, 17)
        Me.Label11.TabIndex = 498
        Me.Label11.Text = "Duster"
        '
        'PictureBox115
        '
        Me.PictureBox115.BackgroundImage = CType(resources.GetObject("PictureBox115.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox115.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox115.Location = New System.Drawing.Point(473, 239)
        Me.PictureBox115.Name = "PictureBox115"
        Me.PictureBox115.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox115.TabIndex = 497
        Me.PictureBox115.TabStop = False
        '
        'PictureBox114
        '
        Me.PictureBox114.BackgroundImage = CType(resources.GetObject("PictureBox114.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox114.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox114.Location = New System.Drawing.Point(367, 239)
        Me.PictureBox114.Name = "PictureBox114"
        Me.PictureBox114.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox114.TabIndex = 496
        Me.PictureBox114.TabStop = False
        '
        'PictureBox113
        '
        Me.PictureBox113.BackgroundImage = CType(resources.GetObject("PictureBox113.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox113.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox113.Location = New System.Drawing.Point(344, 239)
        Me.PictureBox113.Name = "PictureBox113"
        Me.PictureBox113.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox113.TabIndex = 495
        Me.PictureBox113.TabStop = False
        '
        'PictureBox108
        '
        Me.PictureBox108.BackgroundImage = My.Resources.Resources.r2
        Me.PictureBox108.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox108.Location = New System.Drawing.Point(473, 78)
        Me.PictureBox108.Name = "PictureBox108"
        Me.PictureBox108.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox108.TabIndex = 494
        Me.PictureBox108.TabStop = False
        '
        'PictureBox107
        '
        Me.PictureBox107.BackgroundImage = My.Resources.Resources.r2
        Me.PictureBox107.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox107.Location = New System.Drawing.Point(443, 193)
        Me.PictureBox107.Name = "PictureBox107"
        Me.PictureBox107.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox107.TabIndex = 493
        Me.PictureBox107.TabStop = False
        '
        'PictureBox106
        '
        Me.PictureBox106.BackgroundImage = CType(resources.GetObject("PictureBox106.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox106.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox106.Location = New System.Drawing.Point(413, 193)
        Me.PictureBox106.Name = "PictureBox106"
        Me.PictureBox106.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox106.TabIndex = 492
        Me.PictureBox106.TabStop = False
        '
        'PictureBox105
        '
        Me.PictureBox105.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox105.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox105.Location = New System.Drawing.Point(503, 193)
        Me.PictureBox105.Name = "PictureBox105"
        Me.PictureBox105.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox105.TabIndex = 491
        Me.PictureBox105.TabStop = False
        '
        'PictureBox104
        '
        Me.PictureBox104.BackgroundImage = CType(resources.GetObject("PictureBox104.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox104.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox104.Location = New System.Drawing.Point(307, 216)
        Me.PictureBox104.Name = "PictureBox104"
        Me.PictureBox104.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox104.TabIndex = 490
        Me.PictureBox104.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(14, 262)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 17)
        Me.Label10.TabIndex = 488
        Me.Label10.Text = "Stunt Plane"
        '
        'PictureBox97
        '
        Me.PictureBox97.BackgroundImage = My.Resources.Resources.l2
        Me.PictureBox97.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox97.Location = New System.Drawing.Point(473, 193)
        Me.PictureBox97.Name = "PictureBox97"
        Me.PictureBox97.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox97.TabIndex = 487
        Me.PictureBox97.TabStop = False
        '
        'PictureBox93
        '
        Me.PictureBox93.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox93.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox93.Location = New System.Drawing.Point(360, 193)
        Me.PictureBox93.Name = "PictureBox93"
        Me.PictureBox93.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox93.TabIndex = 483
        Me.PictureBox93.TabStop = False
        '
        'PictureBox90
        '
        Me.PictureBox90.BackgroundImage = CType(resources.GetObject("PictureBox90.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox90.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox90.Location = New System.Drawing.Point(238, 216)
        Me.PictureBox90.Name = "PictureBox90"
        Me.PictureBox90.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox90.TabIndex = 481
        Me.PictureBox90.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(14, 239)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 17)
        Me.Label9.TabIndex = 480
        Me.Label9.Text = "Trashmaster"
        '
        'PictureBox62
        '
        Me.PictureBox62.BackgroundImage = My.Resources.Resources.l2
        Me.PictureBox62.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox62.Location = New System.Drawing.Point(291, 147)
        Me.PictureBox62.Name = "PictureBox62"
        Me.PictureBox62.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox62.TabIndex = 479
        Me.PictureBox62.TabStop = False
        '
        'PictureBox61
        '
        Me.PictureBox61.BackgroundImage = CType(resources.GetObject("PictureBox61.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox61.Location = New System.Drawing.Point(436, 170)
        Me.PictureBox61.Name = "PictureBox61"
        Me.PictureBox61.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox61.TabIndex = 478
        Me.PictureBox61.TabStop = False
        '
        'PictureBox60
        '
        Me.PictureBox60.BackgroundImage = CType(resources.GetObject("PictureBox60.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox60.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox60.Location = New System.Drawing.Point(284, 216)
        Me.PictureBox60.Name = "PictureBox60"
        Me.PictureBox60.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox60.TabIndex = 477
        Me.PictureBox60.TabStop = False
        '
        'PictureBox59
        '
        Me.PictureBox59.BackgroundImage = CType(resources.GetObject("PictureBox59.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox59.Location = New System.Drawing.Point(261, 216)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox59.TabIndex = 476
        Me.PictureBox59.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(14, 216)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 17)
        Me.Label8.TabIndex = 475
        Me.Label8.Text = "BMX"
        '
        'PictureBox50
        '
        Me.PictureBox50.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox50.Location = New System.Drawing.Point(397, 147)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox50.TabIndex = 473
        Me.PictureBox50.TabStop = False
        '
        'PictureBox49
        '
        Me.PictureBox49.BackgroundImage = CType(resources.GetObject("PictureBox49.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox49.Location = New System.Drawing.Point(473, 101)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox49.TabIndex = 472
        Me.PictureBox49.TabStop = False
        '
        'PictureBox48
        '
        Me.PictureBox48.BackgroundImage = CType(resources.GetObject("PictureBox48.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox48.Location = New System.Drawing.Point(261, 193)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox48.TabIndex = 471
        Me.PictureBox48.TabStop = False
        '
        'PictureBox47
        '
        Me.PictureBox47.BackgroundImage = CType(resources.GetObject("PictureBox47.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox47.Location = New System.Drawing.Point(480, 124)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox47.TabIndex = 470
        Me.PictureBox47.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(14, 193)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 17)
        Me.Label7.TabIndex = 469
        Me.Label7.Text = "Sanchez"
        '
        'PictureBox68
        '
        Me.PictureBox68.BackgroundImage = CType(resources.GetObject("PictureBox68.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox68.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox68.Location = New System.Drawing.Point(450, 147)
        Me.PictureBox68.Name = "PictureBox68"
        Me.PictureBox68.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox68.TabIndex = 468
        Me.PictureBox68.TabStop = False
        '
        'PictureBox51
        '
        Me.PictureBox51.BackgroundImage = CType(resources.GetObject("PictureBox51.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox51.Location = New System.Drawing.Point(268, 170)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox51.TabIndex = 466
        Me.PictureBox51.TabStop = False
        '
        'PictureBox67
        '
        Me.PictureBox67.BackgroundImage = CType(resources.GetObject("PictureBox67.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox67.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox67.Location = New System.Drawing.Point(367, 170)
        Me.PictureBox67.Name = "PictureBox67"
        Me.PictureBox67.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox67.TabIndex = 465
        Me.PictureBox67.TabStop = False
        '
        'PictureBox74
        '
        Me.PictureBox74.BackgroundImage = CType(resources.GetObject("PictureBox74.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox74.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox74.Location = New System.Drawing.Point(314, 170)
        Me.PictureBox74.Name = "PictureBox74"
        Me.PictureBox74.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox74.TabIndex = 464
        Me.PictureBox74.TabStop = False
        '
        'PictureBox52
        '
        Me.PictureBox52.BackgroundImage = My.Resources.Resources.r2
        Me.PictureBox52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox52.Location = New System.Drawing.Point(337, 170)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox52.TabIndex = 463
        Me.PictureBox52.TabStop = False
        '
        'PictureBox72
        '
        Me.PictureBox72.BackgroundImage = CType(resources.GetObject("PictureBox72.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox72.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox72.Location = New System.Drawing.Point(238, 170)
        Me.PictureBox72.Name = "PictureBox72"
        Me.PictureBox72.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox72.TabIndex = 461
        Me.PictureBox72.TabStop = False
        '
        'PictureBox73
        '
        Me.PictureBox73.BackgroundImage = CType(resources.GetObject("PictureBox73.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox73.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox73.Location = New System.Drawing.Point(457, 124)
        Me.PictureBox73.Name = "PictureBox73"
        Me.PictureBox73.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox73.TabIndex = 460
        Me.PictureBox73.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(14, 170)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(54, 17)
        Me.Label6.TabIndex = 459
        Me.Label6.Text = "PCJ Bike"
        '
        'PictureBox81
        '
        Me.PictureBox81.BackgroundImage = CType(resources.GetObject("PictureBox81.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox81.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox81.Location = New System.Drawing.Point(344, 147)
        Me.PictureBox81.Name = "PictureBox81"
        Me.PictureBox81.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox81.TabIndex = 456
        Me.PictureBox81.TabStop = False
        '
        'PictureBox86
        '
        Me.PictureBox86.BackgroundImage = My.Resources.Resources.r2
        Me.PictureBox86.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox86.Location = New System.Drawing.Point(238, 147)
        Me.PictureBox86.Name = "PictureBox86"
        Me.PictureBox86.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox86.TabIndex = 454
        Me.PictureBox86.TabStop = False
        '
        'PictureBox89
        '
        Me.PictureBox89.BackgroundImage = CType(resources.GetObject("PictureBox89.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox89.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox89.Location = New System.Drawing.Point(397, 124)
        Me.PictureBox89.Name = "PictureBox89"
        Me.PictureBox89.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox89.TabIndex = 453
        Me.PictureBox89.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(14, 147)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 17)
        Me.Label5.TabIndex = 451
        Me.Label5.Text = "Stretch-Limo"
        '
        'PictureBox121
        '
        Me.PictureBox121.BackgroundImage = My.Resources.Resources.l2
        Me.PictureBox121.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox121.Location = New System.Drawing.Point(314, 262)
        Me.PictureBox121.Name = "PictureBox121"
        Me.PictureBox121.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox121.TabIndex = 450
        Me.PictureBox121.TabStop = False
        '
        'PictureBox124
        '
        Me.PictureBox124.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox124.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox124.Location = New System.Drawing.Point(489, 170)
        Me.PictureBox124.Name = "PictureBox124"
        Me.PictureBox124.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox124.TabIndex = 449
        Me.PictureBox124.TabStop = False
        '
        'PictureBox132
        '
        Me.PictureBox132.BackgroundImage = CType(resources.GetObject("PictureBox132.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox132.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox132.Location = New System.Drawing.Point(457, 262)
        Me.PictureBox132.Name = "PictureBox132"
        Me.PictureBox132.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox132.TabIndex = 447
        Me.PictureBox132.TabStop = False
        '
        'PictureBox143
        '
        Me.PictureBox143.BackgroundImage = CType(resources.GetObject("PictureBox143.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox143.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox143.Location = New System.Drawing.Point(427, 147)
        Me.PictureBox143.Name = "PictureBox143"
        Me.PictureBox143.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox143.TabIndex = 443
        Me.PictureBox143.TabStop = False
        '
        'PictureBox144
        '
        Me.PictureBox144.BackgroundImage = My.Resources.Resources.ve
        Me.PictureBox144.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox144.Location = New System.Drawing.Point(376, 216)
        Me.PictureBox144.Name = "PictureBox144"
        Me.PictureBox144.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox144.TabIndex = 442
        Me.PictureBox144.TabStop = False
        '
        'PictureBox147
        '
        Me.PictureBox147.BackgroundImage = My.Resources.Resources.d
        Me.PictureBox147.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox147.Location = New System.Drawing.Point(422, 216)
        Me.PictureBox147.Name = "PictureBox147"
        Me.PictureBox147.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox147.TabIndex = 441
        Me.PictureBox147.TabStop = False
        '
        'PictureBox149
        '
        Me.PictureBox149.BackgroundImage = My.Resources.Resources.l2
        Me.PictureBox149.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox149.Location = New System.Drawing.Point(459, 170)
        Me.PictureBox149.Name = "PictureBox149"
        Me.PictureBox149.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox149.TabIndex = 440
        Me.PictureBox149.TabStop = False
        '
        'PictureBox96
        '
        Me.PictureBox96.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox96.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox96.Location = New System.Drawing.Point(284, 193)
        Me.PictureBox96.Name = "PictureBox96"
        Me.PictureBox96.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox96.TabIndex = 436
        Me.PictureBox96.TabStop = False
        '
        'PictureBox103
        '
        Me.PictureBox103.BackgroundImage = CType(resources.GetObject("PictureBox103.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox103.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox103.Location = New System.Drawing.Point(427, 78)
        Me.PictureBox103.Name = "PictureBox103"
        Me.PictureBox103.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox103.TabIndex = 431
        Me.PictureBox103.TabStop = False
        '
        'PictureBox112
        '
        Me.PictureBox112.BackgroundImage = CType(resources.GetObject("PictureBox112.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox112.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox112.Location = New System.Drawing.Point(413, 170)
        Me.PictureBox112.Name = "PictureBox112"
        Me.PictureBox112.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox112.TabIndex = 427
        Me.PictureBox112.TabStop = False
        '
        'PictureBox56
        '
        Me.PictureBox56.BackgroundImage = CType(resources.GetObject("PictureBox56.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox56.Location = New System.Drawing.Point(374, 124)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox56.TabIndex = 422
        Me.PictureBox56.TabStop = False
        '
        'PictureBox57
        '
        Me.PictureBox57.BackgroundImage = CType(resources.GetObject("PictureBox57.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox57.Location = New System.Drawing.Point(390, 170)
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox57.TabIndex = 421
        Me.PictureBox57.TabStop = False
        '
        'PictureBox70
        '
        Me.PictureBox70.BackgroundImage = CType(resources.GetObject("PictureBox70.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox70.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox70.Location = New System.Drawing.Point(291, 170)
        Me.PictureBox70.Name = "PictureBox70"
        Me.PictureBox70.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox70.TabIndex = 415
        Me.PictureBox70.TabStop = False
        '
        'PictureBox83
        '
        Me.PictureBox83.BackgroundImage = CType(resources.GetObject("PictureBox83.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox83.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox83.Location = New System.Drawing.Point(321, 147)
        Me.PictureBox83.Name = "PictureBox83"
        Me.PictureBox83.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox83.TabIndex = 409
        Me.PictureBox83.TabStop = False
        '
        'PictureBox41
        '
        Me.PictureBox41.BackgroundImage = My.Resources.Resources.l2
        Me.PictureBox41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox41.Location = New System.Drawing.Point(344, 124)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox41.TabIndex = 406
        Me.PictureBox41.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(14, 124)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 17)
        Me.Label4.TabIndex = 403
        Me.Label4.Text = "Caddy"
        '
        'PictureBox21
        '
        Me.PictureBox21.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox21.Location = New System.Drawing.Point(344, 101)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox21.TabIndex = 400
        Me.PictureBox21.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.BackgroundImage = My.Resources.Resources.r2
        Me.PictureBox29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox29.Location = New System.Drawing.Point(291, 101)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox29.TabIndex = 399
        Me.PictureBox29.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.BackgroundImage = CType(resources.GetObject("PictureBox36.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox36.Location = New System.Drawing.Point(404, 101)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox36.TabIndex = 395
        Me.PictureBox36.TabStop = False
        '
        'PictureBox38
        '
        Me.PictureBox38.BackgroundImage = CType(resources.GetObject("PictureBox38.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox38.Location = New System.Drawing.Point(291, 124)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox38.TabIndex = 393
        Me.PictureBox38.TabStop = False
        '
        'PictureBox39
        '
        Me.PictureBox39.BackgroundImage = CType(resources.GetObject("PictureBox39.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox39.Location = New System.Drawing.Point(450, 101)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox39.TabIndex = 392
        Me.PictureBox39.TabStop = False
        '
        'PictureBox44
        '
        Me.PictureBox44.BackgroundImage = CType(resources.GetObject("PictureBox44.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox44.Location = New System.Drawing.Point(238, 124)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox44.TabIndex = 389
        Me.PictureBox44.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BackgroundImage = CType(resources.GetObject("PictureBox24.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox24.Location = New System.Drawing.Point(404, 78)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox24.TabIndex = 383
        Me.PictureBox24.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.BackgroundImage = CType(resources.GetObject("PictureBox25.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox25.Location = New System.Drawing.Point(450, 78)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox25.TabIndex = 382
        Me.PictureBox25.TabStop = False
        '
        'PictureBox32
        '
        Me.PictureBox32.BackgroundImage = My.Resources.Resources.ks
        Me.PictureBox32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox32.Location = New System.Drawing.Point(268, 101)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox32.TabIndex = 377
        Me.PictureBox32.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 101)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 17)
        Me.Label3.TabIndex = 376
        Me.Label3.Text = "Comet"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = CType(resources.GetObject("PictureBox6.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox6.Location = New System.Drawing.Point(374, 78)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox6.TabIndex = 365
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = CType(resources.GetObject("PictureBox5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox5.Location = New System.Drawing.Point(321, 78)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox5.TabIndex = 364
        Me.PictureBox5.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 17)
        Me.Label2.TabIndex = 359
        Me.Label2.Text = "Rapid GT"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(171, 25)
        Me.Label1.TabIndex = 358
        Me.Label1.Text = "Cheats for Vehicles:"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.r2
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Location = New System.Drawing.Point(238, 78)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox1.TabIndex = 595
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox2.Location = New System.Drawing.Point(268, 78)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox2.TabIndex = 596
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.ks
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox3.Location = New System.Drawing.Point(298, 78)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox3.TabIndex = 597
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox4.Location = New System.Drawing.Point(344, 78)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox4.TabIndex = 598
        Me.PictureBox4.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = CType(resources.GetObject("PictureBox7.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox7.Location = New System.Drawing.Point(238, 101)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox7.TabIndex = 599
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = CType(resources.GetObject("PictureBox8.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox8.Location = New System.Drawing.Point(321, 101)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox8.TabIndex = 600
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImage = My.Resources.Resources.l2
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox9.Location = New System.Drawing.Point(374, 101)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox9.TabIndex = 601
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImage = CType(resources.GetObject("PictureBox10.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox10.Location = New System.Drawing.Point(427, 101)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox10.TabIndex = 602
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox11.Location = New System.Drawing.Point(261, 124)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox11.TabIndex = 603
        Me.PictureBox11.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BackgroundImage = CType(resources.GetObject("PictureBox20.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox20.Location = New System.Drawing.Point(314, 124)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox20.TabIndex = 604
        Me.PictureBox20.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BackgroundImage = CType(resources.GetObject("PictureBox22.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox22.Location = New System.Drawing.Point(367, 147)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox22.TabIndex = 605
        Me.PictureBox22.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.BackgroundImage = CType(resources.GetObject("PictureBox23.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox23.Location = New System.Drawing.Point(238, 193)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox23.TabIndex = 606
        Me.PictureBox23.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.BackgroundImage = CType(resources.GetObject("PictureBox26.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox26.Location = New System.Drawing.Point(314, 193)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox26.TabIndex = 607
        Me.PictureBox26.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.BackgroundImage = CType(resources.GetObject("PictureBox27.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox27.Location = New System.Drawing.Point(337, 193)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox27.TabIndex = 608
        Me.PictureBox27.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.BackgroundImage = CType(resources.GetObject("PictureBox28.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox28.Location = New System.Drawing.Point(390, 193)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox28.TabIndex = 609
        Me.PictureBox28.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox30.Location = New System.Drawing.Point(533, 193)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox30.TabIndex = 610
        Me.PictureBox30.TabStop = False
        '
        'PictureBox31
        '
        Me.PictureBox31.BackgroundImage = CType(resources.GetObject("PictureBox31.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox31.Location = New System.Drawing.Point(399, 216)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox31.TabIndex = 611
        Me.PictureBox31.TabStop = False
        '
        'PictureBox37
        '
        Me.PictureBox37.BackgroundImage = CType(resources.GetObject("PictureBox37.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox37.Location = New System.Drawing.Point(238, 239)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox37.TabIndex = 612
        Me.PictureBox37.TabStop = False
        '
        'PictureBox40
        '
        Me.PictureBox40.BackgroundImage = CType(resources.GetObject("PictureBox40.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox40.Location = New System.Drawing.Point(291, 239)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox40.TabIndex = 613
        Me.PictureBox40.TabStop = False
        '
        'PictureBox42
        '
        Me.PictureBox42.BackgroundImage = CType(resources.GetObject("PictureBox42.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox42.Location = New System.Drawing.Point(314, 239)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox42.TabIndex = 614
        Me.PictureBox42.TabStop = False
        '
        'PictureBox43
        '
        Me.PictureBox43.BackgroundImage = CType(resources.GetObject("PictureBox43.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox43.Location = New System.Drawing.Point(390, 239)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox43.TabIndex = 615
        Me.PictureBox43.TabStop = False
        '
        'PictureBox45
        '
        Me.PictureBox45.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox45.Location = New System.Drawing.Point(420, 239)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox45.TabIndex = 616
        Me.PictureBox45.TabStop = False
        '
        'PictureBox46
        '
        Me.PictureBox46.BackgroundImage = CType(resources.GetObject("PictureBox46.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox46.Location = New System.Drawing.Point(450, 239)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox46.TabIndex = 617
        Me.PictureBox46.TabStop = False
        '
        'PictureBox58
        '
        Me.PictureBox58.BackgroundImage = CType(resources.GetObject("PictureBox58.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox58.Location = New System.Drawing.Point(238, 262)
        Me.PictureBox58.Name = "PictureBox58"
        Me.PictureBox58.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox58.TabIndex = 618
        Me.PictureBox58.TabStop = False
        '
        'PictureBox63
        '
        Me.PictureBox63.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox63.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox63.Location = New System.Drawing.Point(284, 262)
        Me.PictureBox63.Name = "PictureBox63"
        Me.PictureBox63.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox63.TabIndex = 619
        Me.PictureBox63.TabStop = False
        '
        'PictureBox69
        '
        Me.PictureBox69.BackgroundImage = CType(resources.GetObject("PictureBox69.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox69.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox69.Location = New System.Drawing.Point(367, 262)
        Me.PictureBox69.Name = "PictureBox69"
        Me.PictureBox69.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox69.TabIndex = 620
        Me.PictureBox69.TabStop = False
        '
        'PictureBox71
        '
        Me.PictureBox71.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox71.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox71.Location = New System.Drawing.Point(397, 262)
        Me.PictureBox71.Name = "PictureBox71"
        Me.PictureBox71.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox71.TabIndex = 621
        Me.PictureBox71.TabStop = False
        '
        'PictureBox80
        '
        Me.PictureBox80.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox80.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox80.Location = New System.Drawing.Point(427, 262)
        Me.PictureBox80.Name = "PictureBox80"
        Me.PictureBox80.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox80.TabIndex = 622
        Me.PictureBox80.TabStop = False
        '
        'PictureBox82
        '
        Me.PictureBox82.BackgroundImage = CType(resources.GetObject("PictureBox82.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox82.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox82.Location = New System.Drawing.Point(503, 262)
        Me.PictureBox82.Name = "PictureBox82"
        Me.PictureBox82.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox82.TabIndex = 623
        Me.PictureBox82.TabStop = False
        '
        'PictureBox84
        '
        Me.PictureBox84.BackgroundImage = My.Resources.Resources.d
        Me.PictureBox84.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox84.Location = New System.Drawing.Point(526, 262)
        Me.PictureBox84.Name = "PictureBox84"
        Me.PictureBox84.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox84.TabIndex = 624
        Me.PictureBox84.TabStop = False
        '
        'PictureBox85
        '
        Me.PictureBox85.BackgroundImage = CType(resources.GetObject("PictureBox85.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox85.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox85.Location = New System.Drawing.Point(284, 285)
        Me.PictureBox85.Name = "PictureBox85"
        Me.PictureBox85.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox85.TabIndex = 625
        Me.PictureBox85.TabStop = False
        '
        'PictureBox87
        '
        Me.PictureBox87.BackgroundImage = CType(resources.GetObject("PictureBox87.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox87.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox87.Location = New System.Drawing.Point(314, 285)
        Me.PictureBox87.Name = "PictureBox87"
        Me.PictureBox87.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox87.TabIndex = 626
        Me.PictureBox87.TabStop = False
        '
        'PictureBox88
        '
        Me.PictureBox88.BackgroundImage = CType(resources.GetObject("PictureBox88.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox88.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox88.Location = New System.Drawing.Point(344, 285)
        Me.PictureBox88.Name = "PictureBox88"
        Me.PictureBox88.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox88.TabIndex = 627
        Me.PictureBox88.TabStop = False
        '
        'PictureBox91
        '
        Me.PictureBox91.BackgroundImage = My.Resources.Resources.d
        Me.PictureBox91.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox91.Location = New System.Drawing.Point(397, 285)
        Me.PictureBox91.Name = "PictureBox91"
        Me.PictureBox91.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox91.TabIndex = 628
        Me.PictureBox91.TabStop = False
        '
        'PictureBox92
        '
        Me.PictureBox92.BackgroundImage = My.Resources.Resources.d
        Me.PictureBox92.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox92.Location = New System.Drawing.Point(420, 285)
        Me.PictureBox92.Name = "PictureBox92"
        Me.PictureBox92.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox92.TabIndex = 629
        Me.PictureBox92.TabStop = False
        '
        'PictureBox94
        '
        Me.PictureBox94.BackgroundImage = CType(resources.GetObject("PictureBox94.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox94.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox94.Location = New System.Drawing.Point(443, 285)
        Me.PictureBox94.Name = "PictureBox94"
        Me.PictureBox94.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox94.TabIndex = 630
        Me.PictureBox94.TabStop = False
        '
        'PictureBox95
        '
        Me.PictureBox95.BackgroundImage = CType(resources.GetObject("PictureBox95.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox95.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox95.Location = New System.Drawing.Point(466, 285)
        Me.PictureBox95.Name = "PictureBox95"
        Me.PictureBox95.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox95.TabIndex = 631
        Me.PictureBox95.TabStop = False
        '
        'PictureBox101
        '
        Me.PictureBox101.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox101.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox101.Location = New System.Drawing.Point(489, 285)
        Me.PictureBox101.Name = "PictureBox101"
        Me.PictureBox101.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox101.TabIndex = 632
        Me.PictureBox101.TabStop = False
        '
        'PictureBox102
        '
        Me.PictureBox102.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox102.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox102.Location = New System.Drawing.Point(519, 285)
        Me.PictureBox102.Name = "PictureBox102"
        Me.PictureBox102.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox102.TabIndex = 633
        Me.PictureBox102.TabStop = False
        '
        'PictureBox118
        '
        Me.PictureBox118.BackgroundImage = CType(resources.GetObject("PictureBox118.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox118.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox118.Location = New System.Drawing.Point(238, 308)
        Me.PictureBox118.Name = "PictureBox118"
        Me.PictureBox118.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox118.TabIndex = 634
        Me.PictureBox118.TabStop = False
        '
        'PictureBox192
        '
        Me.PictureBox192.BackgroundImage = CType(resources.GetObject("PictureBox192.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox192.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox192.Location = New System.Drawing.Point(261, 308)
        Me.PictureBox192.Name = "PictureBox192"
        Me.PictureBox192.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox192.TabIndex = 635
        Me.PictureBox192.TabStop = False
        '
        'PictureBox193
        '
        Me.PictureBox193.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox193.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox193.Location = New System.Drawing.Point(284, 308)
        Me.PictureBox193.Name = "PictureBox193"
        Me.PictureBox193.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox193.TabIndex = 636
        Me.PictureBox193.TabStop = False
        '
        'PictureBox125
        '
        Me.PictureBox125.BackgroundImage = CType(resources.GetObject("PictureBox125.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox125.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox125.Location = New System.Drawing.Point(314, 308)
        Me.PictureBox125.Name = "PictureBox125"
        Me.PictureBox125.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox125.TabIndex = 637
        Me.PictureBox125.TabStop = False
        '
        'PictureBox131
        '
        Me.PictureBox131.BackgroundImage = CType(resources.GetObject("PictureBox131.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox131.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox131.Location = New System.Drawing.Point(337, 308)
        Me.PictureBox131.Name = "PictureBox131"
        Me.PictureBox131.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox131.TabIndex = 638
        Me.PictureBox131.TabStop = False
        '
        'PictureBox201
        '
        Me.PictureBox201.BackgroundImage = CType(resources.GetObject("PictureBox201.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox201.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox201.Location = New System.Drawing.Point(360, 308)
        Me.PictureBox201.Name = "PictureBox201"
        Me.PictureBox201.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox201.TabIndex = 639
        Me.PictureBox201.TabStop = False
        '
        'PictureBox217
        '
        Me.PictureBox217.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox217.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox217.Location = New System.Drawing.Point(383, 308)
        Me.PictureBox217.Name = "PictureBox217"
        Me.PictureBox217.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox217.TabIndex = 640
        Me.PictureBox217.TabStop = False
        '
        'PictureBox120
        '
        Me.PictureBox120.BackgroundImage = CType(resources.GetObject("PictureBox120.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox120.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox120.Location = New System.Drawing.Point(443, 308)
        Me.PictureBox120.Name = "PictureBox120"
        Me.PictureBox120.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox120.TabIndex = 641
        Me.PictureBox120.TabStop = False
        '
        'PictureBox218
        '
        Me.PictureBox218.BackgroundImage = My.Resources.Resources.d
        Me.PictureBox218.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox218.Location = New System.Drawing.Point(473, 308)
        Me.PictureBox218.Name = "PictureBox218"
        Me.PictureBox218.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox218.TabIndex = 642
        Me.PictureBox218.TabStop = False
        '
        'PictureBox220
        '
        Me.PictureBox220.BackgroundImage = CType(resources.GetObject("PictureBox220.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox220.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox220.Location = New System.Drawing.Point(496, 308)
        Me.PictureBox220.Name = "PictureBox220"
        Me.PictureBox220.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox220.TabIndex = 643
        Me.PictureBox220.TabStop = False
        '
        'PictureBox222
        '
        Me.PictureBox222.BackgroundImage = My.Resources.Resources.d
        Me.PictureBox222.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox222.Location = New System.Drawing.Point(519, 308)
        Me.PictureBox222.Name = "PictureBox222"
        Me.PictureBox222.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox222.TabIndex = 644
        Me.PictureBox222.TabStop = False
        '
        'PictureBox127
        '
        Me.PictureBox127.BackgroundImage = My.Resources.Resources.d
        Me.PictureBox127.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox127.Location = New System.Drawing.Point(238, 409)
        Me.PictureBox127.Name = "PictureBox127"
        Me.PictureBox127.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox127.TabIndex = 645
        Me.PictureBox127.TabStop = False
        '
        'PictureBox159
        '
        Me.PictureBox159.BackgroundImage = My.Resources.Resources.r2
        Me.PictureBox159.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox159.Location = New System.Drawing.Point(238, 455)
        Me.PictureBox159.Name = "PictureBox159"
        Me.PictureBox159.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox159.TabIndex = 646
        Me.PictureBox159.TabStop = False
        '
        'PictureBox168
        '
        Me.PictureBox168.BackgroundImage = My.Resources.Resources.l2
        Me.PictureBox168.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox168.Location = New System.Drawing.Point(411, 455)
        Me.PictureBox168.Name = "PictureBox168"
        Me.PictureBox168.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox168.TabIndex = 647
        Me.PictureBox168.TabStop = False
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(663, 544)
        Me.Controls.Add(Me.PictureBox168)
        Me.Controls.Add(Me.PictureBox159)
        Me.Controls.Add(Me.PictureBox127)
        Me.Controls.Add(Me.PictureBox222)
        Me.Controls.Add(Me.PictureBox220)
        Me.Controls.Add(Me.PictureBox218)
        Me.Controls.Add(Me.PictureBox120)
        Me.Controls.Add(Me.PictureBox217)
        Me.Controls.Add(Me.PictureBox201)
        Me.Controls.Add(Me.PictureBox131)
        Me.Controls.Add(Me.PictureBox125)
        Me.Controls.Add(Me.PictureBox193)
        Me.Controls.Add(Me.PictureBox192)
        Me.Controls.Add(Me.PictureBox118)
        Me.Controls.Add(Me.PictureBox102)
        Me.Controls.Add(Me.PictureBox101)
        Me.Controls.Add(Me.PictureBox95)
        Me.Controls.Add(Me.PictureBox94)
        Me.Controls.Add(Me.PictureBox92)
        Me.Controls.Add(Me.PictureBox91)
        Me.Controls.Add(Me.PictureBox88)
        Me.Controls.Add(Me.PictureBox87)
        Me.Controls.Add(Me.PictureBox85)
        Me.Controls.Add(Me.PictureBox84)
        Me.Controls.Add(Me.PictureBox82)
        Me.Controls.Add(Me.PictureBox80)
        Me.Controls.Add(Me.PictureBox71)
        Me.Controls.Add(Me.PictureBox69)
        Me.Controls.Add(Me.PictureBox63)
        Me.Controls.Add(Me.PictureBox58)
        Me.Controls.Add(Me.PictureBox46)
        Me.Controls.Add(Me.PictureBox45)
        Me.Controls.Add(Me.PictureBox43)
        Me.Controls.Add(Me.PictureBox42)
        Me.Controls.Add(Me.PictureBox40)
        Me.Controls.Add(Me.PictureBox37)
        Me.Controls.Add(Me.PictureBox31)
        Me.Controls.Add(Me.PictureBox30)
        Me.Controls.Add(Me.PictureBox28)
        Me.Controls.Add(Me.PictureBox27)
        Me.Controls.Add(Me.PictureBox26)
        Me.Controls.Add(Me.PictureBox23)
        Me.Controls.Add(Me.PictureBox22)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.PictureBox150)
        Me.Controls.Add(Me.PictureBox173)
        Me.Controls.Add(Me.PictureBox151)
        Me.Controls.Add(Me.PictureBox157)
        Me.Controls.Add(Me.PictureBox169)
        Me.Controls.Add(Me.PictureBox171)
        Me.Controls.Add(Me.PictureBox158)
        Me.Controls.Add(Me.PictureBox175)
        Me.Controls.Add(Me.PictureBox161)
        Me.Controls.Add(Me.PictureBox176)
        Me.Controls.Add(Me.PictureBox162)
        Me.Controls.Add(Me.PictureBox187)
        Me.Controls.Add(Me.PictureBox190)
        Me.Controls.Add(Me.PictureBox180)
        Me.Controls.Add(Me.PictureBox177)
        Me.Controls.Add(Me.PictureBox205)
        Me.Controls.Add(Me.PictureBox210)
        Me.Controls.Add(Me.PictureBox211)
        Me.Controls.Add(Me.PictureBox141)
        Me.Controls.Add(Me.PictureBox145)
        Me.Controls.Add(Me.PictureBox146)
        Me.Controls.Add(Me.PictureBox148)
        Me.Controls.Add(Me.PictureBox160)
        Me.Controls.Add(Me.PictureBox163)
        Me.Controls.Add(Me.PictureBox164)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.PictureBox174)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.PictureBox188)
        Me.Controls.Add(Me.PictureBox189)
        Me.Controls.Add(Me.PictureBox202)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.PictureBox128)
        Me.Controls.Add(Me.PictureBox129)
        Me.Controls.Add(Me.PictureBox130)
        Me.Controls.Add(Me.PictureBox134)
        Me.Controls.Add(Me.PictureBox135)
        Me.Controls.Add(Me.PictureBox136)
        Me.Controls.Add(Me.PictureBox137)
        Me.Controls.Add(Me.PictureBox133)
        Me.Controls.Add(Me.PictureBox123)
        Me.Controls.Add(Me.PictureBox122)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.PictureBox142)
        Me.Controls.Add(Me.PictureBox126)
        Me.Controls.Add(Me.PictureBox119)
        Me.Controls.Add(Me.PictureBox117)
        Me.Controls.Add(Me.PictureBox116)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.PictureBox115)
        Me.Controls.Add(Me.PictureBox114)
        Me.Controls.Add(Me.PictureBox113)
        Me.Controls.Add(Me.PictureBox108)
        Me.Controls.Add(Me.PictureBox107)
        Me.Controls.Add(Me.PictureBox106)
        Me.Controls.Add(Me.PictureBox105)
        Me.Controls.Add(Me.PictureBox104)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.PictureBox97)
        Me.Controls.Add(Me.PictureBox93)
        Me.Controls.Add(Me.PictureBox90)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PictureBox62)
        Me.Controls.Add(Me.PictureBox61)
        Me.Controls.Add(Me.PictureBox60)
        Me.Controls.Add(Me.PictureBox59)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.PictureBox50)
        Me.Controls.Add(Me.PictureBox49)
        Me.Controls.Add(Me.PictureBox48)
        Me.Controls.Add(Me.PictureBox47)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PictureBox68)
        Me.Controls.Add(Me.PictureBox51)
        Me.Controls.Add(Me.PictureBox67)
        Me.Controls.Add(Me.PictureBox74)
        Me.Controls.Add(Me.PictureBox52)
        Me.Controls.Add(Me.PictureBox72)
        Me.Controls.Add(Me.PictureBox73)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox81)
        Me.Controls.Add(Me.PictureBox86)
        Me.Controls.Add(Me.PictureBox89)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox121)
        Me.Controls.Add(Me.PictureBox124)
        Me.Controls.Add(Me.PictureBox132)
        Me.Controls.Add(Me.PictureBox143)
        Me.Controls.Add(Me.PictureBox144)
        Me.Controls.Add(Me.PictureBox147)
        Me.Controls.Add(Me.PictureBox149)
        Me.Controls.Add(Me.PictureBox96)
        Me.Controls.Add(Me.PictureBox103)
        Me.Controls.Add(Me.PictureBox112)
        Me.Controls.Add(Me.PictureBox56)
        Me.Controls.Add(Me.PictureBox57)
        Me.Controls.Add(Me.PictureBox70)
        Me.Controls.Add(Me.PictureBox83)
        Me.Controls.Add(Me.PictureBox41)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.PictureBox29)
        Me.Controls.Add(Me.PictureBox36)
        Me.Controls.Add(Me.PictureBox38)
        Me.Controls.Add(Me.PictureBox39)
        Me.Controls.Add(Me.PictureBox44)
        Me.Controls.Add(Me.PictureBox24)
        Me.Controls.Add(Me.PictureBox25)
        Me.Controls.Add(Me.PictureBox32)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GTA V Cheats • PS3"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox173, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox161, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox162, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox187, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox177, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox145, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox148, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox160, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox163, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox164, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox174, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox188, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox202, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox129, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox143, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox144, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox193, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox201, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox217, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox218, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox222, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox159, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox168, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
