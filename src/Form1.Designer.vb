<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox46 = New System.Windows.Forms.PictureBox()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.PictureBox38 = New System.Windows.Forms.PictureBox()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.PictureBox40 = New System.Windows.Forms.PictureBox()
        Me.PictureBox42 = New System.Windows.Forms.PictureBox()
        Me.PictureBox44 = New System.Windows.Forms.PictureBox()
        Me.PictureBox45 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.PictureBox56 = New System.Windows.Forms.PictureBox()
        Me.PictureBox57 = New System.Windows.Forms.PictureBox()
        Me.PictureBox58 = New System.Windows.Forms.PictureBox()
        Me.PictureBox63 = New System.Windows.Forms.PictureBox()
        Me.PictureBox70 = New System.Windows.Forms.PictureBox()
        Me.PictureBox83 = New System.Windows.Forms.PictureBox()
        Me.PictureBox84 = New System.Windows.Forms.PictureBox()
        Me.PictureBox87 = New System.Windows.Forms.PictureBox()
        Me.PictureBox96 = New System.Windows.Forms.PictureBox()
        Me.PictureBox102 = New System.Windows.Forms.PictureBox()
        Me.PictureBox103 = New System.Windows.Forms.PictureBox()
        Me.PictureBox112 = New System.Windows.Forms.PictureBox()
        Me.PictureBox118 = New System.Windows.Forms.PictureBox()
        Me.PictureBox121 = New System.Windows.Forms.PictureBox()
        Me.PictureBox124 = New System.Windows.Forms.PictureBox()
        Me.PictureBox131 = New System.Windows.Forms.PictureBox()
        Me.PictureBox132 = New System.Windows.Forms.PictureBox()
        Me.PictureBox143 = New System.Windows.Forms.PictureBox()
        Me.PictureBox144 = New System.Windows.Forms.PictureBox()
        Me.PictureBox147 = New System.Windows.Forms.PictureBox()
        Me.PictureBox149 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox88 = New System.Windows.Forms.PictureBox()
        Me.PictureBox89 = New System.Windows.Forms.PictureBox()
        Me.PictureBox86 = New System.Windows.Forms.PictureBox()
        Me.PictureBox81 = New System.Windows.Forms.PictureBox()
        Me.PictureBox82 = New System.Windows.Forms.PictureBox()
        Me.PictureBox80 = New System.Windows.Forms.PictureBox()
        Me.PictureBox85 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox52 = New System.Windows.Forms.PictureBox()
        Me.PictureBox71 = New System.Windows.Forms.PictureBox()
        Me.PictureBox72 = New System.Windows.Forms.PictureBox()
        Me.PictureBox73 = New System.Windows.Forms.PictureBox()
        Me.PictureBox74 = New System.Windows.Forms.PictureBox()
        Me.PictureBox51 = New System.Windows.Forms.PictureBox()
        Me.PictureBox67 = New System.Windows.Forms.PictureBox()
        Me.PictureBox68 = New System.Windows.Forms.PictureBox()
        Me.PictureBox69 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox47 = New System.Windows.Forms.PictureBox()
        Me.PictureBox48 = New System.Windows.Forms.PictureBox()
        Me.PictureBox49 = New System.Windows.Forms.PictureBox()
        Me.PictureBox50 = New System.Windows.Forms.PictureBox()
        Me.PictureBox43 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox59 = New System.Windows.Forms.PictureBox()
        Me.PictureBox60 = New System.Windows.Forms.PictureBox()
        Me.PictureBox61 = New System.Windows.Forms.PictureBox()
        Me.PictureBox62 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox90 = New System.Windows.Forms.PictureBox()
        Me.PictureBox92 = New System.Windows.Forms.PictureBox()
        Me.PictureBox93 = New System.Windows.Forms.PictureBox()
        Me.PictureBox94 = New System.Windows.Forms.PictureBox()
        Me.PictureBox95 = New System.Windows.Forms.PictureBox()
        Me.PictureBox91 = New System.Windows.Forms.PictureBox()
        Me.PictureBox97 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox101 = New System.Windows.Forms.PictureBox()
        Me.PictureBox104 = New System.Windows.Forms.PictureBox()
        Me.PictureBox105 = New System.Windows.Forms.PictureBox()
        Me.PictureBox106 = New System.Windows.Forms.PictureBox()
        Me.PictureBox107 = New System.Windows.Forms.PictureBox()
        Me.PictureBox108 = New System.Windows.Forms.PictureBox()
        Me.PictureBox113 = New System.Windows.Forms.PictureBox()
        Me.PictureBox114 = New System.Windows.Forms.PictureBox()
        Me.PictureBox115 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox116 = New System.Windows.Forms.PictureBox()
        Me.PictureBox117 = New System.Windows.Forms.PictureBox()
        Me.PictureBox119 = New System.Windows.Forms.PictureBox()
        Me.PictureBox126 = New System.Windows.Forms.PictureBox()
        Me.PictureBox142 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox122 = New System.Windows.Forms.PictureBox()
        Me.PictureBox123 = New System.Windows.Forms.PictureBox()
        Me.PictureBox125 = New System.Windows.Forms.PictureBox()
        Me.PictureBox120 = New System.Windows.Forms.PictureBox()
        Me.PictureBox133 = New System.Windows.Forms.PictureBox()
        Me.PictureBox134 = New System.Windows.Forms.PictureBox()
        Me.PictureBox135 = New System.Windows.Forms.PictureBox()
        Me.PictureBox136 = New System.Windows.Forms.PictureBox()
        Me.PictureBox137 = New System.Windows.Forms.PictureBox()
        Me.PictureBox127 = New System.Windows.Forms.PictureBox()
        Me.PictureBox128 = New System.Windows.Forms.PictureBox()
        Me.PictureBox129 = New System.Windows.Forms.PictureBox()
        Me.PictureBox130 = New System.Windows.Forms.PictureBox()
        Me.PictureBox141 = New System.Windows.Forms.PictureBox()
        Me.PictureBox145 = New System.Windows.Forms.PictureBox()
        Me.PictureBox146 = New System.Windows.Forms.PictureBox()
        Me.PictureBox148 = New System.Windows.Forms.PictureBox()
        Me.PictureBox155 = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PictureBox159 = New System.Windows.Forms.PictureBox()
        Me.PictureBox160 = New System.Windows.Forms.PictureBox()
        Me.PictureBox163 = New System.Windows.Forms.PictureBox()
        Me.PictureBox164 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox168 = New System.Windows.Forms.PictureBox()
        Me.PictureBox174 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBox188 = New System.Windows.Forms.PictureBox()
        Me.PictureBox189 = New System.Windows.Forms.PictureBox()
        Me.PictureBox194 = New System.Windows.Forms.PictureBox()
        Me.PictureBox198 = New System.Windows.Forms.PictureBox()
        Me.PictureBox200 = New System.Windows.Forms.PictureBox()
        Me.PictureBox202 = New System.Windows.Forms.PictureBox()
        Me.PictureBox203 = New System.Windows.Forms.PictureBox()
        Me.PictureBox204 = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PictureBox212 = New System.Windows.Forms.PictureBox()
        Me.PictureBox213 = New System.Windows.Forms.PictureBox()
        Me.PictureBox214 = New System.Windows.Forms.PictureBox()
        Me.PictureBox215 = New System.Windows.Forms.PictureBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox221 = New System.Windows.Forms.PictureBox()
        Me.PictureBox219 = New System.Windows.Forms.PictureBox()
        Me.PictureBox209 = New System.Windows.Forms.PictureBox()
        Me.PictureBox210 = New System.Windows.Forms.PictureBox()
        Me.PictureBox211 = New System.Windows.Forms.PictureBox()
        Me.PictureBox216 = New System.Windows.Forms.PictureBox()
        Me.PictureBox205 = New System.Windows.Forms.PictureBox()
        Me.PictureBox183 = New System.Windows.Forms.PictureBox()
        Me.PictureBox199 = New System.Windows.Forms.PictureBox()
        Me.PictureBox182 = New System.Windows.Forms.PictureBox()
        Me.PictureBox179 = New System.Windows.Forms.PictureBox()
        Me.PictureBox178 = New System.Windows.Forms.PictureBox()
        Me.PictureBox177 = New System.Windows.Forms.PictureBox()
        Me.PictureBox180 = New System.Windows.Forms.PictureBox()
        Me.PictureBox181 = New System.Windows.Forms.PictureBox()
        Me.PictureBox187 = New System.Windows.Forms.PictureBox()
        Me.PictureBox190 = New System.Windows.Forms.PictureBox()
        Me.PictureBox191 = New System.Windows.Forms.PictureBox()
        Me.PictureBox162 = New System.Windows.Forms.PictureBox()
        Me.PictureBox176 = New System.Windows.Forms.PictureBox()
        Me.PictureBox161 = New System.Windows.Forms.PictureBox()
        Me.PictureBox175 = New System.Windows.Forms.PictureBox()
        Me.PictureBox158 = New System.Windows.Forms.PictureBox()
        Me.PictureBox169 = New System.Windows.Forms.PictureBox()
        Me.PictureBox171 = New System.Windows.Forms.PictureBox()
        Me.PictureBox156 = New System.Windows.Forms.PictureBox()
        Me.PictureBox157 = New System.Windows.Forms.PictureBox()
        Me.PictureBox151 = New System.Windows.Forms.PictureBox()
        Me.PictureBox172 = New System.Windows.Forms.PictureBox()
        Me.PictureBox173 = New System.Windows.Forms.PictureBox()
        Me.PictureBox150 = New System.Windows.Forms.PictureBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GetTheXBOX360VersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox204, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox150, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GetTheXBOX360VersionToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(663, 25)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(243, 25)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Cheats for the Game-Figure:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(143, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Five minutes invincibility"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(165, 17)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Maximum health and armor"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(14, 125)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 17)
        Me.Label4.TabIndex = 56
        Me.Label4.Text = "Super jumps"
        '
        'PictureBox46
        '
        Me.PictureBox46.BackgroundImage = My.Resources.Resources.l2
        Me.PictureBox46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox46.Location = New System.Drawing.Point(268, 125)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox46.TabIndex = 58
        Me.PictureBox46.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.BackgroundImage = My.Resources.Resources.l2
        Me.PictureBox30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox30.Location = New System.Drawing.Point(238, 125)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox30.TabIndex = 57
        Me.PictureBox30.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox20.Location = New System.Drawing.Point(519, 102)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox20.TabIndex = 55
        Me.PictureBox20.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox22.Location = New System.Drawing.Point(489, 102)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox22.TabIndex = 54
        Me.PictureBox22.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox21.Location = New System.Drawing.Point(459, 102)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox21.TabIndex = 53
        Me.PictureBox21.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.BackgroundImage = My.Resources.Resources.r2
        Me.PictureBox29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox29.Location = New System.Drawing.Point(314, 102)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox29.TabIndex = 52
        Me.PictureBox29.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.BackgroundImage = CType(resources.GetObject("PictureBox36.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox36.Location = New System.Drawing.Point(489, 125)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox36.TabIndex = 48
        Me.PictureBox36.TabStop = False
        '
        'PictureBox37
        '
        Me.PictureBox37.BackgroundImage = CType(resources.GetObject("PictureBox37.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox37.Location = New System.Drawing.Point(466, 125)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox37.TabIndex = 47
        Me.PictureBox37.TabStop = False
        '
        'PictureBox38
        '
        Me.PictureBox38.BackgroundImage = CType(resources.GetObject("PictureBox38.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox38.Location = New System.Drawing.Point(443, 125)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox38.TabIndex = 46
        Me.PictureBox38.TabStop = False
        '
        'PictureBox39
        '
        Me.PictureBox39.BackgroundImage = CType(resources.GetObject("PictureBox39.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox39.Location = New System.Drawing.Point(420, 125)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox39.TabIndex = 45
        Me.PictureBox39.TabStop = False
        '
        'PictureBox40
        '
        Me.PictureBox40.BackgroundImage = CType(resources.GetObject("PictureBox40.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox40.Location = New System.Drawing.Point(397, 125)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox40.TabIndex = 44
        Me.PictureBox40.TabStop = False
        '
        'PictureBox42
        '
        Me.PictureBox42.BackgroundImage = CType(resources.GetObject("PictureBox42.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox42.Location = New System.Drawing.Point(344, 125)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox42.TabIndex = 42
        Me.PictureBox42.TabStop = False
        '
        'PictureBox44
        '
        Me.PictureBox44.BackgroundImage = CType(resources.GetObject("PictureBox44.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox44.Location = New System.Drawing.Point(321, 125)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox44.TabIndex = 40
        Me.PictureBox44.TabStop = False
        '
        'PictureBox45
        '
        Me.PictureBox45.BackgroundImage = CType(resources.GetObject("PictureBox45.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox45.Location = New System.Drawing.Point(298, 125)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox45.TabIndex = 39
        Me.PictureBox45.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.BackgroundImage = CType(resources.GetObject("PictureBox23.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox23.Location = New System.Drawing.Point(436, 102)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox23.TabIndex = 29
        Me.PictureBox23.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BackgroundImage = CType(resources.GetObject("PictureBox24.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox24.Location = New System.Drawing.Point(413, 102)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox24.TabIndex = 28
        Me.PictureBox24.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.BackgroundImage = CType(resources.GetObject("PictureBox25.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox25.Location = New System.Drawing.Point(390, 102)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox25.TabIndex = 27
        Me.PictureBox25.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.BackgroundImage = My.Resources.Resources.ve
        Me.PictureBox26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox26.Location = New System.Drawing.Point(367, 102)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox26.TabIndex = 26
        Me.PictureBox26.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox27.Location = New System.Drawing.Point(261, 102)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox27.TabIndex = 25
        Me.PictureBox27.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.BackgroundImage = CType(resources.GetObject("PictureBox28.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox28.Location = New System.Drawing.Point(344, 102)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox28.TabIndex = 24
        Me.PictureBox28.TabStop = False
        '
        'PictureBox31
        '
        Me.PictureBox31.BackgroundImage = My.Resources.Resources.d
        Me.PictureBox31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox31.Location = New System.Drawing.Point(291, 102)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox31.TabIndex = 21
        Me.PictureBox31.TabStop = False
        '
        'PictureBox32
        '
        Me.PictureBox32.BackgroundImage = My.Resources.Resources.ks
        Me.PictureBox32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox32.Location = New System.Drawing.Point(238, 102)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox32.TabIndex = 20
        Me.PictureBox32.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImage = My.Resources.Resources.d
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox10.Location = New System.Drawing.Point(452, 79)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox10.TabIndex = 12
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImage = CType(resources.GetObject("PictureBox9.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox9.Location = New System.Drawing.Point(429, 79)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox9.TabIndex = 11
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = CType(resources.GetObject("PictureBox8.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox8.Location = New System.Drawing.Point(406, 79)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox8.TabIndex = 10
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = CType(resources.GetObject("PictureBox7.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox7.Location = New System.Drawing.Point(383, 79)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox7.TabIndex = 9
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = CType(resources.GetObject("PictureBox6.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox6.Location = New System.Drawing.Point(353, 79)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox6.TabIndex = 8
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = CType(resources.GetObject("PictureBox5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox5.Location = New System.Drawing.Point(330, 79)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox5.TabIndex = 7
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox4.Location = New System.Drawing.Point(307, 79)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox4.TabIndex = 6
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox3.Location = New System.Drawing.Point(284, 79)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox3.TabIndex = 5
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox2.Location = New System.Drawing.Point(261, 79)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Location = New System.Drawing.Point(238, 79)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'PictureBox41
        '
        Me.PictureBox41.BackgroundImage = My.Resources.Resources.l2
        Me.PictureBox41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox41.Location = New System.Drawing.Point(367, 125)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox41.TabIndex = 59
        Me.PictureBox41.TabStop = False
        '
        'PictureBox56
        '
        Me.PictureBox56.BackgroundImage = CType(resources.GetObject("PictureBox56.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox56.Location = New System.Drawing.Point(436, 194)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox56.TabIndex = 94
        Me.PictureBox56.TabStop = False
        '
        'PictureBox57
        '
        Me.PictureBox57.BackgroundImage = CType(resources.GetObject("PictureBox57.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox57.Location = New System.Drawing.Point(390, 194)
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox57.TabIndex = 93
        Me.PictureBox57.TabStop = False
        '
        'PictureBox58
        '
        Me.PictureBox58.BackgroundImage = CType(resources.GetObject("PictureBox58.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox58.Location = New System.Drawing.Point(413, 194)
        Me.PictureBox58.Name = "PictureBox58"
        Me.PictureBox58.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox58.TabIndex = 92
        Me.PictureBox58.TabStop = False
        '
        'PictureBox63
        '
        Me.PictureBox63.BackgroundImage = CType(resources.GetObject("PictureBox63.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox63.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox63.Location = New System.Drawing.Point(284, 194)
        Me.PictureBox63.Name = "PictureBox63"
        Me.PictureBox63.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox63.TabIndex = 87
        Me.PictureBox63.TabStop = False
        '
        'PictureBox70
        '
        Me.PictureBox70.BackgroundImage = CType(resources.GetObject("PictureBox70.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox70.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox70.Location = New System.Drawing.Point(351, 171)
        Me.PictureBox70.Name = "PictureBox70"
        Me.PictureBox70.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox70.TabIndex = 80
        Me.PictureBox70.TabStop = False
        '
        'PictureBox83
        '
        Me.PictureBox83.BackgroundImage = CType(resources.GetObject("PictureBox83.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox83.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox83.Location = New System.Drawing.Point(374, 148)
        Me.PictureBox83.Name = "PictureBox83"
        Me.PictureBox83.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox83.TabIndex = 67
        Me.PictureBox83.TabStop = False
        '
        'PictureBox84
        '
        Me.PictureBox84.BackgroundImage = CType(resources.GetObject("PictureBox84.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox84.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox84.Location = New System.Drawing.Point(351, 148)
        Me.PictureBox84.Name = "PictureBox84"
        Me.PictureBox84.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox84.TabIndex = 66
        Me.PictureBox84.TabStop = False
        '
        'PictureBox87
        '
        Me.PictureBox87.BackgroundImage = CType(resources.GetObject("PictureBox87.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox87.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox87.Location = New System.Drawing.Point(298, 148)
        Me.PictureBox87.Name = "PictureBox87"
        Me.PictureBox87.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox87.TabIndex = 63
        Me.PictureBox87.TabStop = False
        '
        'PictureBox96
        '
        Me.PictureBox96.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox96.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox96.Location = New System.Drawing.Point(360, 217)
        Me.PictureBox96.Name = "PictureBox96"
        Me.PictureBox96.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox96.TabIndex = 128
        Me.PictureBox96.TabStop = False
        '
        'PictureBox102
        '
        Me.PictureBox102.BackgroundImage = CType(resources.GetObject("PictureBox102.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox102.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox102.Location = New System.Drawing.Point(443, 240)
        Me.PictureBox102.Name = "PictureBox102"
        Me.PictureBox102.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox102.TabIndex = 122
        Me.PictureBox102.TabStop = False
        '
        'PictureBox103
        '
        Me.PictureBox103.BackgroundImage = CType(resources.GetObject("PictureBox103.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox103.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox103.Location = New System.Drawing.Point(390, 240)
        Me.PictureBox103.Name = "PictureBox103"
        Me.PictureBox103.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox103.TabIndex = 121
        Me.PictureBox103.TabStop = False
        '
        'PictureBox112
        '
        Me.PictureBox112.BackgroundImage = CType(resources.GetObject("PictureBox112.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox112.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox112.Location = New System.Drawing.Point(390, 217)
        Me.PictureBox112.Name = "PictureBox112"
        Me.PictureBox112.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox112.TabIndex = 112
        Me.PictureBox112.TabStop = False
        '
        'PictureBox118
        '
        Me.PictureBox118.BackgroundImage = My.Resources.Resources.d
        Me.PictureBox118.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox118.Location = New System.Drawing.Point(238, 217)
        Me.PictureBox118.Name = "PictureBox118"
        Me.PictureBox118.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox118.TabIndex = 106
        Me.PictureBox118.TabStop = False
        '
        'PictureBox121
        '
        Me.PictureBox121.BackgroundImage = My.Resources.Resources.l2
        Me.PictureBox121.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox121.Location = New System.Drawing.Point(268, 309)
        Me.PictureBox121.Name = "PictureBox121"
        Me.PictureBox121.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox121.TabIndex = 175
        Me.PictureBox121.TabStop = False
        '
        'PictureBox124
        '
        Me.PictureBox124.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox124.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox124.Location = New System.Drawing.Point(503, 263)
        Me.PictureBox124.Name = "PictureBox124"
        Me.PictureBox124.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox124.TabIndex = 172
        Me.PictureBox124.TabStop = False
        '
        'PictureBox131
        '
        Me.PictureBox131.BackgroundImage = CType(resources.GetObject("PictureBox131.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox131.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox131.Location = New System.Drawing.Point(381, 309)
        Me.PictureBox131.Name = "PictureBox131"
        Me.PictureBox131.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox131.TabIndex = 165
        Me.PictureBox131.TabStop = False
        '
        'PictureBox132
        '
        Me.PictureBox132.BackgroundImage = CType(resources.GetObject("PictureBox132.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox132.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox132.Location = New System.Drawing.Point(358, 309)
        Me.PictureBox132.Name = "PictureBox132"
        Me.PictureBox132.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox132.TabIndex = 164
        Me.PictureBox132.TabStop = False
        '
        'PictureBox143
        '
        Me.PictureBox143.BackgroundImage = CType(resources.GetObject("PictureBox143.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox143.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox143.Location = New System.Drawing.Point(376, 286)
        Me.PictureBox143.Name = "PictureBox143"
        Me.PictureBox143.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox143.TabIndex = 153
        Me.PictureBox143.TabStop = False
        '
        'PictureBox144
        '
        Me.PictureBox144.BackgroundImage = My.Resources.Resources.ve
        Me.PictureBox144.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox144.Location = New System.Drawing.Point(353, 286)
        Me.PictureBox144.Name = "PictureBox144"
        Me.PictureBox144.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox144.TabIndex = 152
        Me.PictureBox144.TabStop = False
        '
        'PictureBox147
        '
        Me.PictureBox147.BackgroundImage = My.Resources.Resources.d
        Me.PictureBox147.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox147.Location = New System.Drawing.Point(238, 286)
        Me.PictureBox147.Name = "PictureBox147"
        Me.PictureBox147.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox147.TabIndex = 149
        Me.PictureBox147.TabStop = False
        '
        'PictureBox149
        '
        Me.PictureBox149.BackgroundImage = My.Resources.Resources.l2
        Me.PictureBox149.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox149.Location = New System.Drawing.Point(314, 263)
        Me.PictureBox149.Name = "PictureBox149"
        Me.PictureBox149.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox149.TabIndex = 147
        Me.PictureBox149.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(14, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(135, 17)
        Me.Label5.TabIndex = 177
        Me.Label5.Text = "Decrease wanted level"
        '
        'PictureBox88
        '
        Me.PictureBox88.BackgroundImage = CType(resources.GetObject("PictureBox88.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox88.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox88.Location = New System.Drawing.Point(238, 148)
        Me.PictureBox88.Name = "PictureBox88"
        Me.PictureBox88.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox88.TabIndex = 178
        Me.PictureBox88.TabStop = False
        '
        'PictureBox89
        '
        Me.PictureBox89.BackgroundImage = CType(resources.GetObject("PictureBox89.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox89.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox89.Location = New System.Drawing.Point(268, 148)
        Me.PictureBox89.Name = "PictureBox89"
        Me.PictureBox89.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox89.TabIndex = 179
        Me.PictureBox89.TabStop = False
        '
        'PictureBox86
        '
        Me.PictureBox86.BackgroundImage = My.Resources.Resources.r2
        Me.PictureBox86.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox86.Location = New System.Drawing.Point(321, 148)
        Me.PictureBox86.Name = "PictureBox86"
        Me.PictureBox86.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox86.TabIndex = 180
        Me.PictureBox86.TabStop = False
        '
        'PictureBox81
        '
        Me.PictureBox81.BackgroundImage = CType(resources.GetObject("PictureBox81.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox81.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox81.Location = New System.Drawing.Point(420, 148)
        Me.PictureBox81.Name = "PictureBox81"
        Me.PictureBox81.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox81.TabIndex = 182
        Me.PictureBox81.TabStop = False
        '
        'PictureBox82
        '
        Me.PictureBox82.BackgroundImage = CType(resources.GetObject("PictureBox82.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox82.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox82.Location = New System.Drawing.Point(397, 148)
        Me.PictureBox82.Name = "PictureBox82"
        Me.PictureBox82.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox82.TabIndex = 181
        Me.PictureBox82.TabStop = False
        '
        'PictureBox80
        '
        Me.PictureBox80.BackgroundImage = CType(resources.GetObject("PictureBox80.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox80.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox80.Location = New System.Drawing.Point(466, 148)
        Me.PictureBox80.Name = "PictureBox80"
        Me.PictureBox80.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox80.TabIndex = 184
        Me.PictureBox80.TabStop = False
        '
        'PictureBox85
        '
        Me.PictureBox85.BackgroundImage = CType(resources.GetObject("PictureBox85.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox85.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox85.Location = New System.Drawing.Point(443, 148)
        Me.PictureBox85.Name = "PictureBox85"
        Me.PictureBox85.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox85.TabIndex = 183
        Me.PictureBox85.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(14, 171)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(129, 17)
        Me.Label6.TabIndex = 185
        Me.Label6.Text = "Increase wanted level"
        '
        'PictureBox52
        '
        Me.PictureBox52.BackgroundImage = My.Resources.Resources.r2
        Me.PictureBox52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox52.Location = New System.Drawing.Point(321, 171)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox52.TabIndex = 189
        Me.PictureBox52.TabStop = False
        '
        'PictureBox71
        '
        Me.PictureBox71.BackgroundImage = CType(resources.GetObject("PictureBox71.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox71.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox71.Location = New System.Drawing.Point(268, 171)
        Me.PictureBox71.Name = "PictureBox71"
        Me.PictureBox71.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox71.TabIndex = 188
        Me.PictureBox71.TabStop = False
        '
        'PictureBox72
        '
        Me.PictureBox72.BackgroundImage = CType(resources.GetObject("PictureBox72.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox72.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox72.Location = New System.Drawing.Point(238, 171)
        Me.PictureBox72.Name = "PictureBox72"
        Me.PictureBox72.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox72.TabIndex = 187
        Me.PictureBox72.TabStop = False
        '
        'PictureBox73
        '
        Me.PictureBox73.BackgroundImage = CType(resources.GetObject("PictureBox73.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox73.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox73.Location = New System.Drawing.Point(298, 171)
        Me.PictureBox73.Name = "PictureBox73"
        Me.PictureBox73.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox73.TabIndex = 186
        Me.PictureBox73.TabStop = False
        '
        'PictureBox74
        '
        Me.PictureBox74.BackgroundImage = CType(resources.GetObject("PictureBox74.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox74.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox74.Location = New System.Drawing.Point(374, 171)
        Me.PictureBox74.Name = "PictureBox74"
        Me.PictureBox74.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox74.TabIndex = 190
        Me.PictureBox74.TabStop = False
        '
        'PictureBox51
        '
        Me.PictureBox51.BackgroundImage = CType(resources.GetObject("PictureBox51.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox51.Location = New System.Drawing.Point(420, 171)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox51.TabIndex = 192
        Me.PictureBox51.TabStop = False
        '
        'PictureBox67
        '
        Me.PictureBox67.BackgroundImage = CType(resources.GetObject("PictureBox67.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox67.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox67.Location = New System.Drawing.Point(397, 171)
        Me.PictureBox67.Name = "PictureBox67"
        Me.PictureBox67.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox67.TabIndex = 191
        Me.PictureBox67.TabStop = False
        '
        'PictureBox68
        '
        Me.PictureBox68.BackgroundImage = CType(resources.GetObject("PictureBox68.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox68.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox68.Location = New System.Drawing.Point(466, 171)
        Me.PictureBox68.Name = "PictureBox68"
        Me.PictureBox68.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox68.TabIndex = 194
        Me.PictureBox68.TabStop = False
        '
        'PictureBox69
        '
        Me.PictureBox69.BackgroundImage = CType(resources.GetObject("PictureBox69.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox69.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox69.Location = New System.Drawing.Point(443, 171)
        Me.PictureBox69.Name = "PictureBox69"
        Me.PictureBox69.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox69.TabIndex = 193
        Me.PictureBox69.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(14, 194)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(138, 17)
        Me.Label7.TabIndex = 195
        Me.Label7.Text = "Special ability recharge"
        '
        'PictureBox47
        '
        Me.PictureBox47.BackgroundImage = CType(resources.GetObject("PictureBox47.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox47.Location = New System.Drawing.Point(261, 194)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox47.TabIndex = 196
        Me.PictureBox47.TabStop = False
        '
        'PictureBox48
        '
        Me.PictureBox48.BackgroundImage = CType(resources.GetObject("PictureBox48.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox48.Location = New System.Drawing.Point(238, 194)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox48.TabIndex = 197
        Me.PictureBox48.TabStop = False
        '
        'PictureBox49
        '
        Me.PictureBox49.BackgroundImage = CType(resources.GetObject("PictureBox49.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox49.Location = New System.Drawing.Point(307, 194)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox49.TabIndex = 198
        Me.PictureBox49.TabStop = False
        '
        'PictureBox50
        '
        Me.PictureBox50.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox50.Location = New System.Drawing.Point(337, 194)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox50.TabIndex = 199
        Me.PictureBox50.TabStop = False
        '
        'PictureBox43
        '
        Me.PictureBox43.BackgroundImage = CType(resources.GetObject("PictureBox43.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox43.Location = New System.Drawing.Point(367, 194)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox43.TabIndex = 200
        Me.PictureBox43.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(14, 217)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 17)
        Me.Label8.TabIndex = 201
        Me.Label8.Text = "Run fast"
        '
        'PictureBox59
        '
        Me.PictureBox59.BackgroundImage = CType(resources.GetObject("PictureBox59.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox59.Location = New System.Drawing.Point(261, 217)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox59.TabIndex = 202
        Me.PictureBox59.TabStop = False
        '
        'PictureBox60
        '
        Me.PictureBox60.BackgroundImage = CType(resources.GetObject("PictureBox60.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox60.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox60.Location = New System.Drawing.Point(284, 217)
        Me.PictureBox60.Name = "PictureBox60"
        Me.PictureBox60.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox60.TabIndex = 203
        Me.PictureBox60.TabStop = False
        '
        'PictureBox61
        '
        Me.PictureBox61.BackgroundImage = CType(resources.GetObject("PictureBox61.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox61.Location = New System.Drawing.Point(307, 217)
        Me.PictureBox61.Name = "PictureBox61"
        Me.PictureBox61.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox61.TabIndex = 204
        Me.PictureBox61.TabStop = False
        '
        'PictureBox62
        '
        Me.PictureBox62.BackgroundImage = My.Resources.Resources.l2
        Me.PictureBox62.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox62.Location = New System.Drawing.Point(330, 217)
        Me.PictureBox62.Name = "PictureBox62"
        Me.PictureBox62.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox62.TabIndex = 205
        Me.PictureBox62.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(14, 240)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 17)
        Me.Label9.TabIndex = 206
        Me.Label9.Text = "Swim fast"
        '
        'PictureBox90
        '
        Me.PictureBox90.BackgroundImage = CType(resources.GetObject("PictureBox90.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox90.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox90.Location = New System.Drawing.Point(238, 240)
        Me.PictureBox90.Name = "PictureBox90"
        Me.PictureBox90.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox90.TabIndex = 207
        Me.PictureBox90.TabStop = False
        '
        'PictureBox92
        '
        Me.PictureBox92.BackgroundImage = CType(resources.GetObject("PictureBox92.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox92.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox92.Location = New System.Drawing.Point(261, 240)
        Me.PictureBox92.Name = "PictureBox92"
        Me.PictureBox92.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox92.TabIndex = 208
        Me.PictureBox92.TabStop = False
        '
        'PictureBox93
        '
        Me.PictureBox93.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox93.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox93.Location = New System.Drawing.Point(284, 240)
        Me.PictureBox93.Name = "PictureBox93"
        Me.PictureBox93.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox93.TabIndex = 209
        Me.PictureBox93.TabStop = False
        '
        'PictureBox94
        '
        Me.PictureBox94.BackgroundImage = CType(resources.GetObject("PictureBox94.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox94.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox94.Location = New System.Drawing.Point(314, 240)
        Me.PictureBox94.Name = "PictureBox94"
        Me.PictureBox94.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox94.TabIndex = 210
        Me.PictureBox94.TabStop = False
        '
        'PictureBox95
        '
        Me.PictureBox95.BackgroundImage = CType(resources.GetObject("PictureBox95.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox95.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox95.Location = New System.Drawing.Point(337, 240)
        Me.PictureBox95.Name = "PictureBox95"
        Me.PictureBox95.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox95.TabIndex = 211
        Me.PictureBox95.TabStop = False
        '
        'PictureBox91
        '
        Me.PictureBox91.BackgroundImage = My.Resources.Resources.r2
        Me.PictureBox91.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox91.Location = New System.Drawing.Point(360, 240)
        Me.PictureBox91.Name = "PictureBox91"
        Me.PictureBox91.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox91.TabIndex = 212
        Me.PictureBox91.TabStop = False
        '
        'PictureBox97
        '
        Me.PictureBox97.BackgroundImage = My.Resources.Resources.l2
        Me.PictureBox97.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox97.Location = New System.Drawing.Point(413, 240)
        Me.PictureBox97.Name = "PictureBox97"
        Me.PictureBox97.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox97.TabIndex = 213
        Me.PictureBox97.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(14, 263)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 17)
        Me.Label10.TabIndex = 214
        Me.Label10.Text = "Get parachute"
        '
        'PictureBox101
        '
        Me.PictureBox101.BackgroundImage = CType(resources.GetObject("PictureBox101.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox101.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox101.Location = New System.Drawing.Point(238, 263)
        Me.PictureBox101.Name = "PictureBox101"
        Me.PictureBox101.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox101.TabIndex = 215
        Me.PictureBox101.TabStop = False
        '
        'PictureBox104
        '
        Me.PictureBox104.BackgroundImage = CType(resources.GetObject("PictureBox104.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox104.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox104.Location = New System.Drawing.Point(261, 263)
        Me.PictureBox104.Name = "PictureBox104"
        Me.PictureBox104.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox104.TabIndex = 216
        Me.PictureBox104.TabStop = False
        '
        'PictureBox105
        '
        Me.PictureBox105.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox105.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox105.Location = New System.Drawing.Point(284, 263)
        Me.PictureBox105.Name = "PictureBox105"
        Me.PictureBox105.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox105.TabIndex = 217
        Me.PictureBox105.TabStop = False
        '
        'PictureBox106
        '
        Me.PictureBox106.BackgroundImage = CType(resources.GetObject("PictureBox106.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox106.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox106.Location = New System.Drawing.Point(344, 263)
        Me.PictureBox106.Name = "PictureBox106"
        Me.PictureBox106.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox106.TabIndex = 218
        Me.PictureBox106.TabStop = False
        '
        'PictureBox107
        '
        Me.PictureBox107.BackgroundImage = My.Resources.Resources.r2
        Me.PictureBox107.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox107.Location = New System.Drawing.Point(374, 263)
        Me.PictureBox107.Name = "PictureBox107"
        Me.PictureBox107.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox107.TabIndex = 219
        Me.PictureBox107.TabStop = False
        '
        'PictureBox108
        '
        Me.PictureBox108.BackgroundImage = My.Resources.Resources.r2
        Me.PictureBox108.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox108.Location = New System.Drawing.Point(404, 263)
        Me.PictureBox108.Name = "PictureBox108"
        Me.PictureBox108.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox108.TabIndex = 220
        Me.PictureBox108.TabStop = False
        '
        'PictureBox113
        '
        Me.PictureBox113.BackgroundImage = CType(resources.GetObject("PictureBox113.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox113.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox113.Location = New System.Drawing.Point(434, 263)
        Me.PictureBox113.Name = "PictureBox113"
        Me.PictureBox113.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox113.TabIndex = 221
        Me.PictureBox113.TabStop = False
        '
        'PictureBox114
        '
        Me.PictureBox114.BackgroundImage = CType(resources.GetObject("PictureBox114.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox114.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox114.Location = New System.Drawing.Point(457, 263)
        Me.PictureBox114.Name = "PictureBox114"
        Me.PictureBox114.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox114.TabIndex = 222
        Me.PictureBox114.TabStop = False
        '
        'PictureBox115
        '
        Me.PictureBox115.BackgroundImage = CType(resources.GetObject("PictureBox115.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox115.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox115.Location = New System.Drawing.Point(480, 263)
        Me.PictureBox115.Name = "PictureBox115"
        Me.PictureBox115.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox115.TabIndex = 223
        Me.PictureBox115.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(14, 286)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(111, 17)
        Me.Label11.TabIndex = 224
        Me.Label11.Text = "Drunken character"
        '
        'PictureBox116
        '
        Me.PictureBox116.BackgroundImage = CType(resources.GetObject("PictureBox116.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox116.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox116.Location = New System.Drawing.Point(261, 286)
        Me.PictureBox116.Name = "PictureBox116"
        Me.PictureBox116.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox116.TabIndex = 225
        Me.PictureBox116.TabStop = False
        '
        'PictureBox117
        '
        Me.PictureBox117.BackgroundImage = CType(resources.GetObject("PictureBox117.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox117.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox117.Location = New System.Drawing.Point(284, 286)
        Me.PictureBox117.Name = "PictureBox117"
        Me.PictureBox117.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox117.TabIndex = 226
        Me.PictureBox117.TabStop = False
        '
        'PictureBox119
        '
        Me.PictureBox119.BackgroundImage = CType(resources.GetObject("PictureBox119.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox119.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox119.Location = New System.Drawing.Point(307, 286)
        Me.PictureBox119.Name = "PictureBox119"
        Me.PictureBox119.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox119.TabIndex = 227
        Me.PictureBox119.TabStop = False
        '
        'PictureBox126
        '
        Me.PictureBox126.BackgroundImage = CType(resources.GetObject("PictureBox126.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox126.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox126.Location = New System.Drawing.Point(330, 286)
        Me.PictureBox126.Name = "PictureBox126"
        Me.PictureBox126.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox126.TabIndex = 228
        Me.PictureBox126.TabStop = False
        '
        'PictureBox142
        '
        Me.PictureBox142.BackgroundImage = CType(resources.GetObject("PictureBox142.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox142.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox142.Location = New System.Drawing.Point(399, 286)
        Me.PictureBox142.Name = "PictureBox142"
        Me.PictureBox142.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox142.TabIndex = 229
        Me.PictureBox142.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(14, 309)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 17)
        Me.Label12.TabIndex = 230
        Me.Label12.Text = "Skyfall"
        '
        'PictureBox122
        '
        Me.PictureBox122.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox122.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox122.Location = New System.Drawing.Point(238, 309)
        Me.PictureBox122.Name = "PictureBox122"
        Me.PictureBox122.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox122.TabIndex = 231
        Me.PictureBox122.TabStop = False
        '
        'PictureBox123
        '
        Me.PictureBox123.BackgroundImage = CType(resources.GetObject("PictureBox123.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox123.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox123.Location = New System.Drawing.Point(298, 309)
        Me.PictureBox123.Name = "PictureBox123"
        Me.PictureBox123.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox123.TabIndex = 232
        Me.PictureBox123.TabStop = False
        '
        'PictureBox125
        '
        Me.PictureBox125.BackgroundImage = My.Resources.Resources.r2
        Me.PictureBox125.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox125.Location = New System.Drawing.Point(328, 309)
        Me.PictureBox125.Name = "PictureBox125"
        Me.PictureBox125.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox125.TabIndex = 233
        Me.PictureBox125.TabStop = False
        '
        'PictureBox120
        '
        Me.PictureBox120.BackgroundImage = CType(resources.GetObject("PictureBox120.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox120.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox120.Location = New System.Drawing.Point(427, 309)
        Me.PictureBox120.Name = "PictureBox120"
        Me.PictureBox120.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox120.TabIndex = 235
        Me.PictureBox120.TabStop = False
        '
        'PictureBox133
        '
        Me.PictureBox133.BackgroundImage = CType(resources.GetObject("PictureBox133.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox133.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox133.Location = New System.Drawing.Point(404, 309)
        Me.PictureBox133.Name = "PictureBox133"
        Me.PictureBox133.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox133.TabIndex = 234
        Me.PictureBox133.TabStop = False
        '
        'PictureBox134
        '
        Me.PictureBox134.BackgroundImage = My.Resources.Resources.r2
        Me.PictureBox134.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox134.Location = New System.Drawing.Point(540, 309)
        Me.PictureBox134.Name = "PictureBox134"
        Me.PictureBox134.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox134.TabIndex = 239
        Me.PictureBox134.TabStop = False
        '
        'PictureBox135
        '
        Me.PictureBox135.BackgroundImage = CType(resources.GetObject("PictureBox135.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox135.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox135.Location = New System.Drawing.Point(510, 309)
        Me.PictureBox135.Name = "PictureBox135"
        Me.PictureBox135.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox135.TabIndex = 238
        Me.PictureBox135.TabStop = False
        '
        'PictureBox136
        '
        Me.PictureBox136.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox136.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox136.Location = New System.Drawing.Point(450, 309)
        Me.PictureBox136.Name = "PictureBox136"
        Me.PictureBox136.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox136.TabIndex = 237
        Me.PictureBox136.TabStop = False
        '
        'PictureBox137
        '
        Me.PictureBox137.BackgroundImage = My.Resources.Resources.l2
        Me.PictureBox137.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox137.Location = New System.Drawing.Point(480, 309)
        Me.PictureBox137.Name = "PictureBox137"
        Me.PictureBox137.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox137.TabIndex = 236
        Me.PictureBox137.TabStop = False
        '
        'PictureBox127
        '
        Me.PictureBox127.BackgroundImage = CType(resources.GetObject("PictureBox127.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox127.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox127.Location = New System.Drawing.Point(639, 309)
        Me.PictureBox127.Name = "PictureBox127"
        Me.PictureBox127.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox127.TabIndex = 243
        Me.PictureBox127.TabStop = False
        '
        'PictureBox128
        '
        Me.PictureBox128.BackgroundImage = CType(resources.GetObject("PictureBox128.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox128.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox128.Location = New System.Drawing.Point(616, 309)
        Me.PictureBox128.Name = "PictureBox128"
        Me.PictureBox128.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox128.TabIndex = 242
        Me.PictureBox128.TabStop = False
        '
        'PictureBox129
        '
        Me.PictureBox129.BackgroundImage = CType(resources.GetObject("PictureBox129.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox129.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox129.Location = New System.Drawing.Point(593, 309)
        Me.PictureBox129.Name = "PictureBox129"
        Me.PictureBox129.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox129.TabIndex = 241
        Me.PictureBox129.TabStop = False
        '
        'PictureBox130
        '
        Me.PictureBox130.BackgroundImage = CType(resources.GetObject("PictureBox130.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox130.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox130.Location = New System.Drawing.Point(570, 309)
        Me.PictureBox130.Name = "PictureBox130"
        Me.PictureBox130.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox130.TabIndex = 240
        Me.PictureBox130.TabStop = False
        '
        'PictureBox141
        '
        Me.PictureBox141.BackgroundImage = CType(resources.GetObject("PictureBox141.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox141.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox141.Location = New System.Drawing.Point(420, 479)
        Me.PictureBox141.Name = "PictureBox141"
        Me.PictureBox141.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox141.TabIndex = 322
        Me.PictureBox141.TabStop = False
        '
        'PictureBox145
        '
        Me.PictureBox145.BackgroundImage = CType(resources.GetObject("PictureBox145.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox145.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox145.Location = New System.Drawing.Point(344, 479)
        Me.PictureBox145.Name = "PictureBox145"
        Me.PictureBox145.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox145.TabIndex = 321
        Me.PictureBox145.TabStop = False
        '
        'PictureBox146
        '
        Me.PictureBox146.BackgroundImage = CType(resources.GetObject("PictureBox146.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox146.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox146.Location = New System.Drawing.Point(480, 456)
        Me.PictureBox146.Name = "PictureBox146"
        Me.PictureBox146.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox146.TabIndex = 320
        Me.PictureBox146.TabStop = False
        '
        'PictureBox148
        '
        Me.PictureBox148.BackgroundImage = CType(resources.GetObject("PictureBox148.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox148.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox148.Location = New System.Drawing.Point(434, 456)
        Me.PictureBox148.Name = "PictureBox148"
        Me.PictureBox148.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox148.TabIndex = 319
        Me.PictureBox148.TabStop = False
        '
        'PictureBox155
        '
        Me.PictureBox155.BackgroundImage = CType(resources.GetObject("PictureBox155.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox155.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox155.Location = New System.Drawing.Point(291, 479)
        Me.PictureBox155.Name = "PictureBox155"
        Me.PictureBox155.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox155.TabIndex = 316
        Me.PictureBox155.TabStop = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(14, 479)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(205, 17)
        Me.Label13.TabIndex = 313
        Me.Label13.Text = "Slow motion at the target (3 levels)"
        '
        'PictureBox159
        '
        Me.PictureBox159.BackgroundImage = CType(resources.GetObject("PictureBox159.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox159.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox159.Location = New System.Drawing.Point(436, 433)
        Me.PictureBox159.Name = "PictureBox159"
        Me.PictureBox159.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox159.TabIndex = 311
        Me.PictureBox159.TabStop = False
        '
        'PictureBox160
        '
        Me.PictureBox160.BackgroundImage = CType(resources.GetObject("PictureBox160.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox160.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox160.Location = New System.Drawing.Point(307, 433)
        Me.PictureBox160.Name = "PictureBox160"
        Me.PictureBox160.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox160.TabIndex = 310
        Me.PictureBox160.TabStop = False
        '
        'PictureBox163
        '
        Me.PictureBox163.BackgroundImage = CType(resources.GetObject("PictureBox163.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox163.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox163.Location = New System.Drawing.Point(330, 410)
        Me.PictureBox163.Name = "PictureBox163"
        Me.PictureBox163.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox163.TabIndex = 307
        Me.PictureBox163.TabStop = False
        '
        'PictureBox164
        '
        Me.PictureBox164.BackgroundImage = CType(resources.GetObject("PictureBox164.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox164.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox164.Location = New System.Drawing.Point(268, 456)
        Me.PictureBox164.Name = "PictureBox164"
        Me.PictureBox164.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox164.TabIndex = 306
        Me.PictureBox164.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(14, 456)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(68, 17)
        Me.Label14.TabIndex = 305
        Me.Label14.Text = "Fire bullets"
        '
        'PictureBox168
        '
        Me.PictureBox168.BackgroundImage = CType(resources.GetObject("PictureBox168.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox168.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox168.Location = New System.Drawing.Point(351, 456)
        Me.PictureBox168.Name = "PictureBox168"
        Me.PictureBox168.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox168.TabIndex = 301
        Me.PictureBox168.TabStop = False
        '
        'PictureBox174
        '
        Me.PictureBox174.BackgroundImage = CType(resources.GetObject("PictureBox174.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox174.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox174.Location = New System.Drawing.Point(291, 387)
        Me.PictureBox174.Name = "PictureBox174"
        Me.PictureBox174.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox174.TabIndex = 295
        Me.PictureBox174.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(14, 433)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(130, 17)
        Me.Label15.TabIndex = 289
        Me.Label15.Text = "Explosive ammunition"
        '
        'PictureBox188
        '
        Me.PictureBox188.BackgroundImage = CType(resources.GetObject("PictureBox188.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox188.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox188.Location = New System.Drawing.Point(413, 433)
        Me.PictureBox188.Name = "PictureBox188"
        Me.PictureBox188.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox188.TabIndex = 280
        Me.PictureBox188.TabStop = False
        '
        'PictureBox189
        '
        Me.PictureBox189.BackgroundImage = CType(resources.GetObject("PictureBox189.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox189.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox189.Location = New System.Drawing.Point(390, 433)
        Me.PictureBox189.Name = "PictureBox189"
        Me.PictureBox189.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox189.TabIndex = 279
        Me.PictureBox189.TabStop = False
        '
        'PictureBox194
        '
        Me.PictureBox194.BackgroundImage = CType(resources.GetObject("PictureBox194.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox194.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox194.Location = New System.Drawing.Point(261, 433)
        Me.PictureBox194.Name = "PictureBox194"
        Me.PictureBox194.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox194.TabIndex = 274
        Me.PictureBox194.TabStop = False
        '
        'PictureBox198
        '
        Me.PictureBox198.BackgroundImage = CType(resources.GetObject("PictureBox198.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox198.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox198.Location = New System.Drawing.Point(436, 387)
        Me.PictureBox198.Name = "PictureBox198"
        Me.PictureBox198.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox198.TabIndex = 270
        Me.PictureBox198.TabStop = False
        '
        'PictureBox200
        '
        Me.PictureBox200.BackgroundImage = CType(resources.GetObject("PictureBox200.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox200.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox200.Location = New System.Drawing.Point(360, 410)
        Me.PictureBox200.Name = "PictureBox200"
        Me.PictureBox200.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox200.TabIndex = 268
        Me.PictureBox200.TabStop = False
        '
        'PictureBox202
        '
        Me.PictureBox202.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox202.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox202.Location = New System.Drawing.Point(314, 387)
        Me.PictureBox202.Name = "PictureBox202"
        Me.PictureBox202.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox202.TabIndex = 266
        Me.PictureBox202.TabStop = False
        '
        'PictureBox203
        '
        Me.PictureBox203.BackgroundImage = CType(resources.GetObject("PictureBox203.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox203.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox203.Location = New System.Drawing.Point(284, 410)
        Me.PictureBox203.Name = "PictureBox203"
        Me.PictureBox203.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox203.TabIndex = 265
        Me.PictureBox203.TabStop = False
        '
        'PictureBox204
        '
        Me.PictureBox204.BackgroundImage = My.Resources.Resources.d
        Me.PictureBox204.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox204.Location = New System.Drawing.Point(307, 410)
        Me.PictureBox204.Name = "PictureBox204"
        Me.PictureBox204.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox204.TabIndex = 264
        Me.PictureBox204.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(14, 410)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(142, 17)
        Me.Label16.TabIndex = 262
        Me.Label16.Text = "Explosive melee-attacks"
        '
        'PictureBox212
        '
        Me.PictureBox212.BackgroundImage = My.Resources.Resources.d
        Me.PictureBox212.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox212.Location = New System.Drawing.Point(390, 387)
        Me.PictureBox212.Name = "PictureBox212"
        Me.PictureBox212.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox212.TabIndex = 255
        Me.PictureBox212.TabStop = False
        '
        'PictureBox213
        '
        Me.PictureBox213.BackgroundImage = CType(resources.GetObject("PictureBox213.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox213.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox213.Location = New System.Drawing.Point(344, 387)
        Me.PictureBox213.Name = "PictureBox213"
        Me.PictureBox213.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox213.TabIndex = 254
        Me.PictureBox213.TabStop = False
        '
        'PictureBox214
        '
        Me.PictureBox214.BackgroundImage = CType(resources.GetObject("PictureBox214.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox214.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox214.Location = New System.Drawing.Point(413, 387)
        Me.PictureBox214.Name = "PictureBox214"
        Me.PictureBox214.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox214.TabIndex = 253
        Me.PictureBox214.TabStop = False
        '
        'PictureBox215
        '
        Me.PictureBox215.BackgroundImage = CType(resources.GetObject("PictureBox215.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox215.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox215.Location = New System.Drawing.Point(367, 387)
        Me.PictureBox215.Name = "PictureBox215"
        Me.PictureBox215.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox215.TabIndex = 252
        Me.PictureBox215.TabStop = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(14, 387)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(98, 17)
        Me.Label17.TabIndex = 245
        Me.Label17.Text = "Get all weapons"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(12, 344)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(182, 25)
        Me.Label18.TabIndex = 244
        Me.Label18.Text = "Cheats for Weapons:"
        '
        'PictureBox221
        '
        Me.PictureBox221.BackgroundImage = My.Resources.Resources.d
        Me.PictureBox221.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox221.Location = New System.Drawing.Point(238, 387)
        Me.PictureBox221.Name = "PictureBox221"
        Me.PictureBox221.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox221.TabIndex = 323
        Me.PictureBox221.TabStop = False
        '
        'PictureBox219
        '
        Me.PictureBox219.BackgroundImage = My.Resources.Resources.r2
        Me.PictureBox219.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox219.Location = New System.Drawing.Point(261, 387)
        Me.PictureBox219.Name = "PictureBox219"
        Me.PictureBox219.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox219.TabIndex = 324
        Me.PictureBox219.TabStop = False
        '
        'PictureBox209
        '
        Me.PictureBox209.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox209.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox209.Location = New System.Drawing.Point(519, 387)
        Me.PictureBox209.Name = "PictureBox209"
        Me.PictureBox209.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox209.TabIndex = 327
        Me.PictureBox209.TabStop = False
        '
        'PictureBox210
        '
        Me.PictureBox210.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox210.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox210.Location = New System.Drawing.Point(489, 387)
        Me.PictureBox210.Name = "PictureBox210"
        Me.PictureBox210.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox210.TabIndex = 326
        Me.PictureBox210.TabStop = False
        '
        'PictureBox211
        '
        Me.PictureBox211.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox211.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox211.Location = New System.Drawing.Point(459, 387)
        Me.PictureBox211.Name = "PictureBox211"
        Me.PictureBox211.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox211.TabIndex = 325
        Me.PictureBox211.TabStop = False
        '
        'PictureBox216
        '
        Me.PictureBox216.BackgroundImage = CType(resources.GetObject("PictureBox216.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox216.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox216.Location = New System.Drawing.Point(238, 410)
        Me.PictureBox216.Name = "PictureBox216"
        Me.PictureBox216.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox216.TabIndex = 328
        Me.PictureBox216.TabStop = False
        '
        'PictureBox205
        '
        Me.PictureBox205.BackgroundImage = CType(resources.GetObject("PictureBox205.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox205.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox205.Location = New System.Drawing.Point(261, 410)
        Me.PictureBox205.Name = "PictureBox205"
        Me.PictureBox205.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox205.TabIndex = 329
        Me.PictureBox205.TabStop = False
        '
        'PictureBox183
        '
        Me.PictureBox183.BackgroundImage = CType(resources.GetObject("PictureBox183.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox183.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox183.Location = New System.Drawing.Point(383, 410)
        Me.PictureBox183.Name = "PictureBox183"
        Me.PictureBox183.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox183.TabIndex = 330
        Me.PictureBox183.TabStop = False
        '
        'PictureBox199
        '
        Me.PictureBox199.BackgroundImage = CType(resources.GetObject("PictureBox199.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox199.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox199.Location = New System.Drawing.Point(406, 410)
        Me.PictureBox199.Name = "PictureBox199"
        Me.PictureBox199.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox199.TabIndex = 331
        Me.PictureBox199.TabStop = False
        '
        'PictureBox182
        '
        Me.PictureBox182.BackgroundImage = My.Resources.Resources.l2
        Me.PictureBox182.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox182.Location = New System.Drawing.Point(429, 410)
        Me.PictureBox182.Name = "PictureBox182"
        Me.PictureBox182.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox182.TabIndex = 332
        Me.PictureBox182.TabStop = False
        '
        'PictureBox179
        '
        Me.PictureBox179.BackgroundImage = CType(resources.GetObject("PictureBox179.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox179.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox179.Location = New System.Drawing.Point(238, 433)
        Me.PictureBox179.Name = "PictureBox179"
        Me.PictureBox179.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox179.TabIndex = 333
        Me.PictureBox179.TabStop = False
        '
        'PictureBox178
        '
        Me.PictureBox178.BackgroundImage = CType(resources.GetObject("PictureBox178.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox178.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox178.Location = New System.Drawing.Point(284, 433)
        Me.PictureBox178.Name = "PictureBox178"
        Me.PictureBox178.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox178.TabIndex = 334
        Me.PictureBox178.TabStop = False
        '
        'PictureBox177
        '
        Me.PictureBox177.BackgroundImage = CType(resources.GetObject("PictureBox177.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox177.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox177.Location = New System.Drawing.Point(330, 433)
        Me.PictureBox177.Name = "PictureBox177"
        Me.PictureBox177.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox177.TabIndex = 335
        Me.PictureBox177.TabStop = False
        '
        'PictureBox180
        '
        Me.PictureBox180.BackgroundImage = My.Resources.Resources.r2
        Me.PictureBox180.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox180.Location = New System.Drawing.Point(360, 433)
        Me.PictureBox180.Name = "PictureBox180"
        Me.PictureBox180.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox180.TabIndex = 336
        Me.PictureBox180.TabStop = False
        '
        'PictureBox181
        '
        Me.PictureBox181.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox181.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox181.Location = New System.Drawing.Point(519, 433)
        Me.PictureBox181.Name = "PictureBox181"
        Me.PictureBox181.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox181.TabIndex = 339
        Me.PictureBox181.TabStop = False
        '
        'PictureBox187
        '
        Me.PictureBox187.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox187.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox187.Location = New System.Drawing.Point(489, 433)
        Me.PictureBox187.Name = "PictureBox187"
        Me.PictureBox187.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox187.TabIndex = 338
        Me.PictureBox187.TabStop = False
        '
        'PictureBox190
        '
        Me.PictureBox190.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox190.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox190.Location = New System.Drawing.Point(459, 433)
        Me.PictureBox190.Name = "PictureBox190"
        Me.PictureBox190.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox190.TabIndex = 337
        Me.PictureBox190.TabStop = False
        '
        'PictureBox191
        '
        Me.PictureBox191.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox191.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox191.Location = New System.Drawing.Point(238, 456)
        Me.PictureBox191.Name = "PictureBox191"
        Me.PictureBox191.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox191.TabIndex = 340
        Me.PictureBox191.TabStop = False
        '
        'PictureBox162
        '
        Me.PictureBox162.BackgroundImage = CType(resources.GetObject("PictureBox162.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox162.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox162.Location = New System.Drawing.Point(298, 456)
        Me.PictureBox162.Name = "PictureBox162"
        Me.PictureBox162.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox162.TabIndex = 341
        Me.PictureBox162.TabStop = False
        '
        'PictureBox176
        '
        Me.PictureBox176.BackgroundImage = CType(resources.GetObject("PictureBox176.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox176.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox176.Location = New System.Drawing.Point(321, 456)
        Me.PictureBox176.Name = "PictureBox176"
        Me.PictureBox176.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox176.TabIndex = 342
        Me.PictureBox176.TabStop = False
        '
        'PictureBox161
        '
        Me.PictureBox161.BackgroundImage = My.Resources.Resources.r2
        Me.PictureBox161.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox161.Location = New System.Drawing.Point(374, 456)
        Me.PictureBox161.Name = "PictureBox161"
        Me.PictureBox161.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox161.TabIndex = 343
        Me.PictureBox161.TabStop = False
        '
        'PictureBox175
        '
        Me.PictureBox175.BackgroundImage = CType(resources.GetObject("PictureBox175.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox175.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox175.Location = New System.Drawing.Point(404, 456)
        Me.PictureBox175.Name = "PictureBox175"
        Me.PictureBox175.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox175.TabIndex = 344
        Me.PictureBox175.TabStop = False
        '
        'PictureBox158
        '
        Me.PictureBox158.BackgroundImage = CType(resources.GetObject("PictureBox158.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox158.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox158.Location = New System.Drawing.Point(457, 456)
        Me.PictureBox158.Name = "PictureBox158"
        Me.PictureBox158.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox158.TabIndex = 345
        Me.PictureBox158.TabStop = False
        '
        'PictureBox169
        '
        Me.PictureBox169.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox169.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox169.Location = New System.Drawing.Point(533, 456)
        Me.PictureBox169.Name = "PictureBox169"
        Me.PictureBox169.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox169.TabIndex = 347
        Me.PictureBox169.TabStop = False
        '
        'PictureBox171
        '
        Me.PictureBox171.BackgroundImage = My.Resources.Resources.l1
        Me.PictureBox171.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox171.Location = New System.Drawing.Point(503, 456)
        Me.PictureBox171.Name = "PictureBox171"
        Me.PictureBox171.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox171.TabIndex = 346
        Me.PictureBox171.TabStop = False
        '
        'PictureBox156
        '
        Me.PictureBox156.BackgroundImage = CType(resources.GetObject("PictureBox156.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox156.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox156.Location = New System.Drawing.Point(238, 479)
        Me.PictureBox156.Name = "PictureBox156"
        Me.PictureBox156.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox156.TabIndex = 348
        Me.PictureBox156.TabStop = False
        '
        'PictureBox157
        '
        Me.PictureBox157.BackgroundImage = My.Resources.Resources.l2
        Me.PictureBox157.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox157.Location = New System.Drawing.Point(261, 479)
        Me.PictureBox157.Name = "PictureBox157"
        Me.PictureBox157.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox157.TabIndex = 349
        Me.PictureBox157.TabStop = False
        '
        'PictureBox151
        '
        Me.PictureBox151.BackgroundImage = My.Resources.Resources.d
        Me.PictureBox151.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox151.Location = New System.Drawing.Point(321, 479)
        Me.PictureBox151.Name = "PictureBox151"
        Me.PictureBox151.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox151.TabIndex = 350
        Me.PictureBox151.TabStop = False
        '
        'PictureBox172
        '
        Me.PictureBox172.BackgroundImage = CType(resources.GetObject("PictureBox172.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox172.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox172.Location = New System.Drawing.Point(367, 479)
        Me.PictureBox172.Name = "PictureBox172"
        Me.PictureBox172.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox172.TabIndex = 351
        Me.PictureBox172.TabStop = False
        '
        'PictureBox173
        '
        Me.PictureBox173.BackgroundImage = My.Resources.Resources.l2
        Me.PictureBox173.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox173.Location = New System.Drawing.Point(390, 479)
        Me.PictureBox173.Name = "PictureBox173"
        Me.PictureBox173.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox173.TabIndex = 352
        Me.PictureBox173.TabStop = False
        '
        'PictureBox150
        '
        Me.PictureBox150.BackgroundImage = CType(resources.GetObject("PictureBox150.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox150.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox150.Location = New System.Drawing.Point(443, 479)
        Me.PictureBox150.Name = "PictureBox150"
        Me.PictureBox150.Size = New System.Drawing.Size(17, 17)
        Me.PictureBox150.TabIndex = 353
        Me.PictureBox150.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Silver
        Me.Label19.Location = New System.Drawing.Point(-3, 326)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(739, 13)
        Me.Label19.TabIndex = 354
        Me.Label19.Text = "__________________________________________________________________________________________________________________________"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(567, 519)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 33)
        Me.Button1.TabIndex = 355
        Me.Button1.Text = "Next Page"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.Silver
        Me.Label20.Location = New System.Drawing.Point(-34, 496)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(739, 13)
        Me.Label20.TabIndex = 356
        Me.Label20.Text = "__________________________________________________________________________________________________________________________"
        '
        'GetTheXBOX360VersionToolStripMenuItem
        '
        Me.GetTheXBOX360VersionToolStripMenuItem.Enabled = False
        Me.GetTheXBOX360VersionToolStripMenuItem.Image = CType(resources.GetObject("GetTheXBOX360VersionToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GetTheXBOX360VersionToolStripMenuItem.Name = "GetTheXBOX360VersionToolStripMenuItem"
        Me.GetTheXBOX360VersionToolStripMenuItem.Size = New System.Drawing.Size(263, 21)
        Me.GetTheXBOX360VersionToolStripMenuItem.Text = "Get the XBOX 360 Version (Very soon!)"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(663, 561)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.PictureBox150)
        Me.Controls.Add(Me.PictureBox173)
        Me.Controls.Add(Me.PictureBox172)
        Me.Controls.Add(Me.PictureBox151)
        Me.Controls.Add(Me.PictureBox157)
        Me.Controls.Add(Me.PictureBox156)
        Me.Controls.Add(Me.PictureBox169)
        Me.Controls.Add(Me.PictureBox171)
        Me.Controls.Add(Me.PictureBox158)
        Me.Controls.Add(Me.PictureBox175)
        Me.Controls.Add(Me.PictureBox161)
        Me.Controls.Add(Me.PictureBox176)
        Me.Controls.Add(Me.PictureBox162)
        Me.Controls.Add(Me.PictureBox191)
        Me.Controls.Add(Me.PictureBox181)
        Me.Controls.Add(Me.PictureBox187)
        Me.Controls.Add(Me.PictureBox190)
        Me.Controls.Add(Me.PictureBox180)
        Me.Controls.Add(Me.PictureBox177)
        Me.Controls.Add(Me.PictureBox178)
        Me.Controls.Add(Me.PictureBox179)
        Me.Controls.Add(Me.PictureBox182)
        Me.Controls.Add(Me.PictureBox199)
        Me.Controls.Add(Me.PictureBox183)
        Me.Controls.Add(Me.PictureBox205)
        Me.Controls.Add(Me.PictureBox216)
        Me.Controls.Add(Me.PictureBox209)
        Me.Controls.Add(Me.PictureBox210)
        Me.Controls.Add(Me.PictureBox211)
        Me.Controls.Add(Me.PictureBox219)
        Me.Controls.Add(Me.PictureBox221)
        Me.Controls.Add(Me.PictureBox141)
        Me.Controls.Add(Me.PictureBox145)
        Me.Controls.Add(Me.PictureBox146)
        Me.Controls.Add(Me.PictureBox148)
        Me.Controls.Add(Me.PictureBox155)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.PictureBox159)
        Me.Controls.Add(Me.PictureBox160)
        Me.Controls.Add(Me.PictureBox163)
        Me.Controls.Add(Me.PictureBox164)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.PictureBox168)
        Me.Controls.Add(Me.PictureBox174)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.PictureBox188)
        Me.Controls.Add(Me.PictureBox189)
        Me.Controls.Add(Me.PictureBox194)
        Me.Controls.Add(Me.PictureBox198)
        Me.Controls.Add(Me.PictureBox200)
        Me.Controls.Add(Me.PictureBox202)
        Me.Controls.Add(Me.PictureBox203)
        Me.Controls.Add(Me.PictureBox204)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.PictureBox212)
        Me.Controls.Add(Me.PictureBox213)
        Me.Controls.Add(Me.PictureBox214)
        Me.Controls.Add(Me.PictureBox215)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.PictureBox127)
        Me.Controls.Add(Me.PictureBox128)
        Me.Controls.Add(Me.PictureBox129)
        Me.Controls.Add(Me.PictureBox130)
        Me.Controls.Add(Me.PictureBox134)
        Me.Controls.Add(Me.PictureBox135)
        Me.Controls.Add(Me.PictureBox136)
        Me.Controls.Add(Me.PictureBox137)
        Me.Controls.Add(Me.PictureBox120)
        Me.Controls.Add(Me.PictureBox133)
        Me.Controls.Add(Me.PictureBox125)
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
        Me.Controls.Add(Me.PictureBox101)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.PictureBox97)
        Me.Controls.Add(Me.PictureBox91)
        Me.Controls.Add(Me.PictureBox95)
        Me.Controls.Add(Me.PictureBox94)
        Me.Controls.Add(Me.PictureBox93)
        Me.Controls.Add(Me.PictureBox92)
        Me.Controls.Add(Me.PictureBox90)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PictureBox62)
        Me.Controls.Add(Me.PictureBox61)
        Me.Controls.Add(Me.PictureBox60)
        Me.Controls.Add(Me.PictureBox59)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.PictureBox43)
        Me.Controls.Add(Me.PictureBox50)
        Me.Controls.Add(Me.PictureBox49)
        Me.Controls.Add(Me.PictureBox48)
        Me.Controls.Add(Me.PictureBox47)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PictureBox68)
        Me.Controls.Add(Me.PictureBox69)
        Me.Controls.Add(Me.PictureBox51)
        Me.Controls.Add(Me.PictureBox67)
        Me.Controls.Add(Me.PictureBox74)
        Me.Controls.Add(Me.PictureBox52)
        Me.Controls.Add(Me.PictureBox71)
        Me.Controls.Add(Me.PictureBox72)
        Me.Controls.Add(Me.PictureBox73)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox80)
        Me.Controls.Add(Me.PictureBox85)
        Me.Controls.Add(Me.PictureBox81)
        Me.Controls.Add(Me.PictureBox82)
        Me.Controls.Add(Me.PictureBox86)
        Me.Controls.Add(Me.PictureBox89)
        Me.Controls.Add(Me.PictureBox88)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox121)
        Me.Controls.Add(Me.PictureBox124)
        Me.Controls.Add(Me.PictureBox131)
        Me.Controls.Add(Me.PictureBox132)
        Me.Controls.Add(Me.PictureBox143)
        Me.Controls.Add(Me.PictureBox144)
        Me.Controls.Add(Me.PictureBox147)
        Me.Controls.Add(Me.PictureBox149)
        Me.Controls.Add(Me.PictureBox96)
        Me.Controls.Add(Me.PictureBox102)
        Me.Controls.Add(Me.PictureBox103)
        Me.Controls.Add(Me.PictureBox112)
        Me.Controls.Add(Me.PictureBox118)
        Me.Controls.Add(Me.PictureBox56)
        Me.Controls.Add(Me.PictureBox57)
        Me.Controls.Add(Me.PictureBox58)
        Me.Controls.Add(Me.PictureBox63)
        Me.Controls.Add(Me.PictureBox70)
        Me.Controls.Add(Me.PictureBox83)
        Me.Controls.Add(Me.PictureBox84)
        Me.Controls.Add(Me.PictureBox87)
        Me.Controls.Add(Me.PictureBox41)
        Me.Controls.Add(Me.PictureBox46)
        Me.Controls.Add(Me.PictureBox30)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.PictureBox22)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.PictureBox29)
        Me.Controls.Add(Me.PictureBox36)
        Me.Controls.Add(Me.PictureBox37)
        Me.Controls.Add(Me.PictureBox38)
        Me.Controls.Add(Me.PictureBox39)
        Me.Controls.Add(Me.PictureBox40)
        Me.Controls.Add(Me.PictureBox42)
        Me.Controls.Add(Me.PictureBox44)
        Me.Controls.Add(Me.PictureBox45)
        Me.Controls.Add(Me.PictureBox23)
        Me.Controls.Add(Me.PictureBox24)
        Me.Controls.Add(Me.PictureBox25)
        Me.Controls.Add(Me.PictureBox26)
        Me.Controls.Add(Me.PictureBox27)
        Me.Controls.Add(Me.PictureBox28)
        Me.Controls.Add(Me.PictureBox31)
        Me.Controls.Add(Me.PictureBox32)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GTA V Cheats • PS3"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox143, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox144, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox129, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox145, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox148, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox155, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox159, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox160, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox163, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox164, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox168, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox174, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox188, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox198, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox202, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox203, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox204, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox213, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox214, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox215, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox221, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox219, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox209, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox216, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox199, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox182, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox179, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox177, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox181, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox187, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox191, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox162, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox161, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox156, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox172, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox173, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox150, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
