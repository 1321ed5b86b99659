<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.CheckBox32 = New System.Windows.Forms.CheckBox()
        Me.CheckBox33 = New System.Windows.Forms.CheckBox()
        Me.CheckBox34 = New System.Windows.Forms.CheckBox()
        Me.CheckBox35 = New System.Windows.Forms.CheckBox()
        Me.CheckBox36 = New System.Windows.Forms.CheckBox()
        Me.CheckBox37 = New System.Windows.Forms.CheckBox()
        Me.CheckBox38 = New System.Windows.Forms.CheckBox()
        Me.CheckBox39 = New System.Windows.Forms.CheckBox()
        Me.CheckBox40 = New System.Windows.Forms.CheckBox()
        Me.CheckBox41 = New System.Windows.Forms.CheckBox()
        Me.CheckBox42 = New System.Windows.Forms.CheckBox()
        Me.CheckBox43 = New System.Windows.Forms.CheckBox()
        Me.CheckBox44 = New System.Windows.Forms.CheckBox()
        Me.CheckBox45 = New System.Windows.Forms.CheckBox()
        Me.CheckBox46 = New System.Windows.Forms.CheckBox()
        Me.CheckBox47 = New System.Windows.Forms.CheckBox()
        Me.CheckBox48 = New System.Windows.Forms.CheckBox()
        Me.CheckBox49 = New System.Windows.Forms.CheckBox()
        Me.CheckBox50 = New System.Windows.Forms.CheckBox()
        Me.CheckBox51 = New System.Windows.Forms.CheckBox()
        Me.CheckBox52 = New System.Windows.Forms.CheckBox()
        Me.CheckBox53 = New System.Windows.Forms.CheckBox()
        Me.CheckBox54 = New System.Windows.Forms.CheckBox()
        Me.CheckBox55 = New System.Windows.Forms.CheckBox()
        Me.CheckBox56 = New System.Windows.Forms.CheckBox()
        Me.CheckBox57 = New System.Windows.Forms.CheckBox()
        Me.CheckBox58 = New System.Windows.Forms.CheckBox()
        Me.CheckBox59 = New System.Windows.Forms.CheckBox()
        Me.CheckBox60 = New System.Windows.Forms.CheckBox()
        Me.CheckBox61 = New System.Windows.Forms.CheckBox()
        Me.CheckBox62 = New System.Windows.Forms.CheckBox()
        Me.CheckBox63 = New System.Windows.Forms.CheckBox()
        Me.CheckBox64 = New System.Windows.Forms.CheckBox()
        Me.CheckBox65 = New System.Windows.Forms.CheckBox()
        Me.CheckBox66 = New System.Windows.Forms.CheckBox()
        Me.CheckBox67 = New System.Windows.Forms.CheckBox()
        Me.CheckBox68 = New System.Windows.Forms.CheckBox()
        Me.CheckBox69 = New System.Windows.Forms.CheckBox()
        Me.CheckBox70 = New System.Windows.Forms.CheckBox()
        Me.CheckBox71 = New System.Windows.Forms.CheckBox()
        Me.CheckBox72 = New System.Windows.Forms.CheckBox()
        Me.CheckBox73 = New System.Windows.Forms.CheckBox()
        Me.CheckBox74 = New System.Windows.Forms.CheckBox()
        Me.CheckBox75 = New System.Windows.Forms.CheckBox()
        Me.CheckBox76 = New System.Windows.Forms.CheckBox()
        Me.CheckBox77 = New System.Windows.Forms.CheckBox()
        Me.CheckBox78 = New System.Windows.Forms.CheckBox()
        Me.CheckBox79 = New System.Windows.Forms.CheckBox()
        Me.CheckBox80 = New System.Windows.Forms.CheckBox()
        Me.CheckBox81 = New System.Windows.Forms.CheckBox()
        Me.CheckBox82 = New System.Windows.Forms.CheckBox()
        Me.CheckBox83 = New System.Windows.Forms.CheckBox()
        Me.CheckBox84 = New System.Windows.Forms.CheckBox()
        Me.CheckBox85 = New System.Windows.Forms.CheckBox()
        Me.CheckBox86 = New System.Windows.Forms.CheckBox()
        Me.CheckBox87 = New System.Windows.Forms.CheckBox()
        Me.CheckBox88 = New System.Windows.Forms.CheckBox()
        Me.CheckBox89 = New System.Windows.Forms.CheckBox()
        Me.CheckBox90 = New System.Windows.Forms.CheckBox()
        Me.CheckBox91 = New System.Windows.Forms.CheckBox()
        Me.CheckBox92 = New System.Windows.Forms.CheckBox()
        Me.CheckBox93 = New System.Windows.Forms.CheckBox()
        Me.CheckBox94 = New System.Windows.Forms.CheckBox()
        Me.CheckBox95 = New System.Windows.Forms.CheckBox()
        Me.CheckBox96 = New System.Windows.Forms.CheckBox()
        Me.CheckBox97 = New System.Windows.Forms.CheckBox()
        Me.CheckBox98 = New System.Windows.Forms.CheckBox()
        Me.CheckBox99 = New System.Windows.Forms.CheckBox()
        Me.CheckBox100 = New System.Windows.Forms.CheckBox()
        Me.CheckBox101 = New System.Windows.Forms.CheckBox()
        Me.CheckBox102 = New System.Windows.Forms.CheckBox()
        Me.CheckBox103 = New System.Windows.Forms.CheckBox()
        Me.CheckBox104 = New System.Windows.Forms.CheckBox()
        Me.CheckBox105 = New System.Windows.Forms.CheckBox()
        Me.CheckBox106 = New System.Windows.Forms.CheckBox()
        Me.CheckBox107 = New System.Windows.Forms.CheckBox()
        Me.CheckBox108 = New System.Windows.Forms.CheckBox()
        Me.CheckBox109 = New System.Windows.Forms.CheckBox()
        Me.CheckBox110 = New System.Windows.Forms.CheckBox()
        Me.CheckBox111 = New System.Windows.Forms.CheckBox()
        Me.CheckBox112 = New System.Windows.Forms.CheckBox()
        Me.CheckBox113 = New System.Windows.Forms.CheckBox()
        Me.CheckBox114 = New System.Windows.Forms.CheckBox()
        Me.CheckBox115 = New System.Windows.Forms.CheckBox()
        Me.CheckBox116 = New System.Windows.Forms.CheckBox()
        Me.CheckBox117 = New System.Windows.Forms.CheckBox()
        Me.CheckBox118 = New System.Windows.Forms.CheckBox()
        Me.CheckBox119 = New System.Windows.Forms.CheckBox()
        Me.CheckBox120 = New System.Windows.Forms.CheckBox()
        Me.CheckBox121 = New System.Windows.Forms.CheckBox()
        Me.CheckBox122 = New System.Windows.Forms.CheckBox()
        Me.CheckBox123 = New System.Windows.Forms.CheckBox()
        Me.CheckBox124 = New System.Windows.Forms.CheckBox()
        Me.CheckBox125 = New System.Windows.Forms.CheckBox()
        Me.CheckBox126 = New System.Windows.Forms.CheckBox()
        Me.CheckBox127 = New System.Windows.Forms.CheckBox()
        Me.CheckBox128 = New System.Windows.Forms.CheckBox()
        Me.CheckBox129 = New System.Windows.Forms.CheckBox()
        Me.CheckBox130 = New System.Windows.Forms.CheckBox()
        Me.CheckBox131 = New System.Windows.Forms.CheckBox()
        Me.CheckBox132 = New System.Windows.Forms.CheckBox()
        Me.CheckBox133 = New System.Windows.Forms.CheckBox()
        Me.CheckBox134 = New System.Windows.Forms.CheckBox()
        Me.CheckBox135 = New System.Windows.Forms.CheckBox()
        Me.CheckBox136 = New System.Windows.Forms.CheckBox()
        Me.CheckBox137 = New System.Windows.Forms.CheckBox()
        Me.CheckBox138 = New System.Windows.Forms.CheckBox()
        Me.CheckBox139 = New System.Windows.Forms.CheckBox()
        Me.CheckBox140 = New System.Windows.Forms.CheckBox()
        Me.CheckBox141 = New System.Windows.Forms.CheckBox()
        Me.CheckBox142 = New System.Windows.Forms.CheckBox()
        Me.CheckBox143 = New System.Windows.Forms.CheckBox()
        Me.CheckBox144 = New System.Windows.Forms.CheckBox()
        Me.CheckBox145 = New System.Windows.Forms.CheckBox()
        Me.CheckBox146 = New System.Windows.Forms.CheckBox()
        Me.CheckBox147 = New System.Windows.Forms.CheckBox()
        Me.CheckBox148 = New System.Windows.Forms.CheckBox()
        Me.CheckBox149 = New System.Windows.Forms.CheckBox()
        Me.CheckBox150 = New System.Windows.Forms.CheckBox()
        Me.CheckBox151 = New System.Windows.Forms.CheckBox()
        Me.CheckBox152 = New System.Windows.Forms.CheckBox()
        Me.CheckBox153 = New System.Windows.Forms.CheckBox()
        Me.CheckBox154 = New System.Windows.Forms.CheckBox()
        Me.CheckBox155 = New System.Windows.Forms.CheckBox()
        Me.CheckBox156 = New System.Windows.Forms.CheckBox()
        Me.CheckBox157 = New System.Windows.Forms.CheckBox()
        Me.CheckBox158 = New System.Windows.Forms.CheckBox()
        Me.CheckBox159 = New System.Windows.Forms.CheckBox()
        Me.CheckBox160 = New System.Windows.Forms.CheckBox()
        Me.CheckBox161 = New System.Windows.Forms.CheckBox()
        Me.CheckBox162 = New System.Windows.Forms.CheckBox()
        Me.CheckBox163 = New System.Windows.Forms.CheckBox()
        Me.CheckBox164 = New System.Windows.Forms.CheckBox()
        Me.CheckBox165 = New System.Windows.Forms.CheckBox()
        Me.CheckBox166 = New System.Windows.Forms.CheckBox()
        Me.CheckBox167 = New System.Windows.Forms.CheckBox()
        Me.CheckBox168 = New System.Windows.Forms.CheckBox()
        Me.CheckBox169 = New System.Windows.Forms.CheckBox()
        Me.CheckBox170 = New System.Windows.Forms.CheckBox()
        Me.CheckBox171 = New System.Windows.Forms.CheckBox()
        Me.CheckBox172 = New System.Windows.Forms.CheckBox()
        Me.CheckBox173 = New System.Windows.Forms.CheckBox()
        Me.CheckBox174 = New System.Windows.Forms.CheckBox()
        Me.CheckBox175 = New System.Windows.Forms.CheckBox()
        Me.CheckBox176 = New System.Windows.Forms.CheckBox()
        Me.CheckBox177 = New System.Windows.Forms.CheckBox()
        Me.CheckBox178 = New System.Windows.Forms.CheckBox()
        Me.CheckBox179 = New System.Windows.Forms.CheckBox()
        Me.CheckBox180 = New System.Windows.Forms.CheckBox()
        Me.CheckBox181 = New System.Windows.Forms.CheckBox()
        Me.CheckBox182 = New System.Windows.Forms.CheckBox()
        Me.CheckBox183 = New System.Windows.Forms.CheckBox()
        Me.CheckBox184 = New System.Windows.Forms.CheckBox()
        Me.CheckBox185 = New System.Windows.Forms.CheckBox()
        Me.CheckBox186 = New System.Windows.Forms.CheckBox()
        Me.CheckBox187 = New System.Windows.Forms.CheckBox()
        Me.CheckBox188 = New System.Windows.Forms.CheckBox()
        Me.CheckBox189 = New System.Windows.Forms.CheckBox()
        Me.CheckBox190 = New System.Windows.Forms.CheckBox()
        Me.CheckBox191 = New System.Windows.Forms.CheckBox()
        Me.CheckBox192 = New System.Windows.Forms.CheckBox()
        Me.CheckBox193 = New System.Windows.Forms.CheckBox()
        Me.CheckBox194 = New System.Windows.Forms.CheckBox()
        Me.CheckBox195 = New System.Windows.Forms.CheckBox()
        Me.CheckBox196 = New System.Windows.Forms.CheckBox()
        Me.CheckBox197 = New System.Windows.Forms.CheckBox()
        Me.CheckBox198 = New System.Windows.Forms.CheckBox()
        Me.CheckBox199 = New System.Windows.Forms.CheckBox()
        Me.CheckBox200 = New System.Windows.Forms.CheckBox()
        Me.CheckBox201 = New System.Windows.Forms.CheckBox()
        Me.CheckBox202 = New System.Windows.Forms.CheckBox()
        Me.CheckBox203 = New System.Windows.Forms.CheckBox()
        Me.CheckBox204 = New System.Windows.Forms.CheckBox()
        Me.CheckBox205 = New System.Windows.Forms.CheckBox()
        Me.CheckBox206 = New System.Windows.Forms.CheckBox()
        Me.CheckBox207 = New System.Windows.Forms.CheckBox()
        Me.CheckBox208 = New System.Windows.Forms.CheckBox()
        Me.CheckBox209 = New System.Windows.Forms.CheckBox()
        Me.CheckBox210 = New System.Windows.Forms.CheckBox()
        Me.CheckBox211 = New System.Windows.Forms.CheckBox()
        Me.CheckBox212 = New System.Windows.Forms.CheckBox()
        Me.CheckBox213 = New System.Windows.Forms.CheckBox()
        Me.CheckBox214 = New System.Windows.Forms.CheckBox()
        Me.CheckBox215 = New System.Windows.Forms.CheckBox()
        Me.CheckBox216 = New System.Windows.Forms.CheckBox()
        Me.CheckBox217 = New System.Windows.Forms.CheckBox()
        Me.CheckBox218 = New System.Windows.Forms.CheckBox()
        Me.CheckBox219 = New System.Windows.Forms.CheckBox()
        Me.CheckBox220 = New System.Windows.Forms.CheckBox()
        Me.CheckBox221 = New System.Windows.Forms.CheckBox()
        Me.CheckBox222 = New System.Windows.Forms.CheckBox()
        Me.CheckBox223 = New System.Windows.Forms.CheckBox()
        Me.CheckBox224 = New System.Windows.Forms.CheckBox()
        Me.CheckBox225 = New System.Windows.Forms.CheckBox()
        Me.CheckBox226 = New System.Windows.Forms.CheckBox()
        Me.CheckBox227 = New System.Windows.Forms.CheckBox()
        Me.CheckBox228 = New System.Windows.Forms.CheckBox()
        Me.CheckBox229 = New System.Windows.Forms.CheckBox()
        Me.CheckBox230 = New System.Windows.Forms.CheckBox()
        Me.CheckBox231 = New System.Windows.Forms.CheckBox()
        Me.CheckBox232 = New System.Windows.Forms.CheckBox()
        Me.CheckBox233 = New System.Windows.Forms.CheckBox()
        Me.CheckBox234 = New System.Windows.Forms.CheckBox()
        Me.CheckBox235 = New System.Windows.Forms.CheckBox()
        Me.CheckBox236 = New System.Windows.Forms.CheckBox()
        Me.CheckBox237 = New System.Windows.Forms.CheckBox()
        Me.CheckBox238 = New System.Windows.Forms.CheckBox()
        Me.CheckBox239 = New System.Windows.Forms.CheckBox()
        Me.CheckBox240 = New System.Windows.Forms.CheckBox()
        Me.CheckBox241 = New System.Windows.Forms.CheckBox()
        Me.CheckBox242 = New System.Windows.Forms.CheckBox()
        Me.CheckBox243 = New System.Windows.Forms.CheckBox()
        Me.CheckBox244 = New System.Windows.Forms.CheckBox()
        Me.CheckBox245 = New System.Windows.Forms.CheckBox()
        Me.CheckBox246 = New System.Windows.Forms.CheckBox()
        Me.CheckBox247 = New System.Windows.Forms.CheckBox()
        Me.CheckBox248 = New System.Windows.Forms.CheckBox()
        Me.CheckBox249 = New System.Windows.Forms.CheckBox()
        Me.CheckBox250 = New System.Windows.Forms.CheckBox()
        Me.CheckBox251 = New System.Windows.Forms.CheckBox()
        Me.CheckBox252 = New System.Windows.Forms.CheckBox()
        Me.CheckBox253 = New System.Windows.Forms.CheckBox()
        Me.CheckBox254 = New System.Windows.Forms.CheckBox()
        Me.CheckBox255 = New System.Windows.Forms.CheckBox()
        Me.CheckBox256 = New System.Windows.Forms.CheckBox()
        Me.CheckBox257 = New System.Windows.Forms.CheckBox()
        Me.CheckBox258 = New System.Windows.Forms.CheckBox()
        Me.CheckBox259 = New System.Windows.Forms.CheckBox()
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox2 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox3 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox4 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox5 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox6 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox7 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox8 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox9 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox10 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox11 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox12 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox13 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox14 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox15 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox16 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox17 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox18 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox19 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox20 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox21 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox22 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox23 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox24 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox25 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox26 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox27 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox28 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox29 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox30 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox31 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox32 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox33 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox34 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox35 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox36 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox37 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox38 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox39 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox40 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox41 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox42 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox43 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox44 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox45 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox46 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox47 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox48 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox49 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox50 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox51 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox52 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox53 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox54 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox55 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox56 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox57 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox58 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox59 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox60 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox61 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox62 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox63 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox64 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox65 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox66 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox67 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox68 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox69 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox70 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox71 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox72 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox73 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox74 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox75 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox76 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox77 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox78 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox79 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox80 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox81 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox82 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox83 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox84 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox85 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox86 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox87 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox88 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox89 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox90 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox91 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox92 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox93 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox94 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox95 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox96 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox97 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox98 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox99 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox100 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox101 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox102 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox103 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox104 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox105 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox106 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox107 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox108 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox109 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox110 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox111 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox112 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox113 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox114 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox115 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox116 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox117 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox118 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox119 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox120 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox121 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox122 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox123 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox124 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox125 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox126 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox127 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox128 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox129 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox130 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox131 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox132 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox133 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox134 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox135 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox136 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox137 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox138 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox139 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox140 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox141 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox142 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox143 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox144 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox145 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox146 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox147 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox148 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox149 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox150 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox151 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox152 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox153 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox154 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox155 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox156 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox157 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox158 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox159 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox160 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox161 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox162 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox163 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox164 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox165 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox166 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox167 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox168 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox169 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox170 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox171 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox172 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox173 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox174 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox175 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox176 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox177 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox178 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox179 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox180 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox181 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox182 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox183 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox184 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox185 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox186 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox187 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox188 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox189 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox190 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox191 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox192 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox193 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox194 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox195 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox196 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox197 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox198 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox199 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox200 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox201 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox202 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox203 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox204 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox205 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox206 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox207 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox208 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox209 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox210 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox211 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox212 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox213 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox214 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox215 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox216 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox217 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox218 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox219 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox220 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox221 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox222 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox223 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox224 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox225 = New System.Windows.Forms.CheckedListBox()
        Me.CheckedListBox226 = New System.Windows.Forms.CheckedListBox()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(0, 264)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(80, 264)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(160, 264)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(240, 264)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(0, 296)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox1.TabIndex = 4
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.FormattingEnabled = True
        Me.CheckedListBox1.Location = New System.Drawing.Point(0, 320)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox1.TabIndex = 5
        '
        'CheckedListBox2
        '
        Me.CheckedListBox2.FormattingEnabled = True
        Me.CheckedListBox2.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox2.Name = "CheckedListBox2"
        Me.CheckedListBox2.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox2.TabIndex = 8
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox2.TabIndex = 7
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox3.TabIndex = 6
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckedListBox3
        '
        Me.CheckedListBox3.FormattingEnabled = True
        Me.CheckedListBox3.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox3.Name = "CheckedListBox3"
        Me.CheckedListBox3.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox3.TabIndex = 11
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox4.TabIndex = 10
        Me.CheckBox4.Text = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox5.TabIndex = 9
        Me.CheckBox5.Text = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckedListBox4
        '
        Me.CheckedListBox4.FormattingEnabled = True
        Me.CheckedListBox4.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox4.Name = "CheckedListBox4"
        Me.CheckedListBox4.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox4.TabIndex = 14
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox6.TabIndex = 13
        Me.CheckBox6.Text = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox7.TabIndex = 12
        Me.CheckBox7.Text = "CheckBox7"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckedListBox5
        '
        Me.CheckedListBox5.FormattingEnabled = True
        Me.CheckedListBox5.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox5.Name = "CheckedListBox5"
        Me.CheckedListBox5.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox5.TabIndex = 17
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox8.TabIndex = 16
        Me.CheckBox8.Text = "CheckBox8"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox9.TabIndex = 15
        Me.CheckBox9.Text = "CheckBox9"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckedListBox6
        '
        Me.CheckedListBox6.FormattingEnabled = True
        Me.CheckedListBox6.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox6.Name = "CheckedListBox6"
        Me.CheckedListBox6.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox6.TabIndex = 20
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox10.TabIndex = 19
        Me.CheckBox10.Text = "CheckBox10"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox11.TabIndex = 18
        Me.CheckBox11.Text = "CheckBox11"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckedListBox7
        '
        Me.CheckedListBox7.FormattingEnabled = True
        Me.CheckedListBox7.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox7.Name = "CheckedListBox7"
        Me.CheckedListBox7.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox7.TabIndex = 23
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox12.TabIndex = 22
        Me.CheckBox12.Text = "CheckBox12"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox13.TabIndex = 21
        Me.CheckBox13.Text = "CheckBox13"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckedListBox8
        '
        Me.CheckedListBox8.FormattingEnabled = True
        Me.CheckedListBox8.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox8.Name = "CheckedListBox8"
        Me.CheckedListBox8.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox8.TabIndex = 26
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox14.TabIndex = 25
        Me.CheckBox14.Text = "CheckBox14"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox15.TabIndex = 24
        Me.CheckBox15.Text = "CheckBox15"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckedListBox9
        '
        Me.CheckedListBox9.FormattingEnabled = True
        Me.CheckedListBox9.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox9.Name = "CheckedListBox9"
        Me.CheckedListBox9.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox9.TabIndex = 29
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox16.TabIndex = 28
        Me.CheckBox16.Text = "CheckBox16"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox17.TabIndex = 27
        Me.CheckBox17.Text = "CheckBox17"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckedListBox10
        '
        Me.CheckedListBox10.FormattingEnabled = True
        Me.CheckedListBox10.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox10.Name = "CheckedListBox10"
        Me.CheckedListBox10.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox10.TabIndex = 32
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox18.TabIndex = 31
        Me.CheckBox18.Text = "CheckBox18"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox19.TabIndex = 30
        Me.CheckBox19.Text = "CheckBox19"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckedListBox11
        '
        Me.CheckedListBox11.FormattingEnabled = True
        Me.CheckedListBox11.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox11.Name = "CheckedListBox11"
        Me.CheckedListBox11.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox11.TabIndex = 35
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox20.TabIndex = 34
        Me.CheckBox20.Text = "CheckBox20"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox21.TabIndex = 33
        Me.CheckBox21.Text = "CheckBox21"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckedListBox12
        '
        Me.CheckedListBox12.FormattingEnabled = True
        Me.CheckedListBox12.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox12.Name = "CheckedListBox12"
        Me.CheckedListBox12.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox12.TabIndex = 38
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox22.TabIndex = 37
        Me.CheckBox22.Text = "CheckBox22"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox23.TabIndex = 36
        Me.CheckBox23.Text = "CheckBox23"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckedListBox13
        '
        Me.CheckedListBox13.FormattingEnabled = True
        Me.CheckedListBox13.Location = New System.Drawing.Point(24, 24)
        Me.CheckedListBox13.Name = "CheckedListBox13"
        Me.CheckedListBox13.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox13.TabIndex = 41
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Location = New System.Drawing.Point(16, 16)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox24.TabIndex = 40
        Me.CheckBox24.Text = "CheckBox24"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox25.TabIndex = 39
        Me.CheckBox25.Text = "CheckBox25"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckedListBox14
        '
        Me.CheckedListBox14.FormattingEnabled = True
        Me.CheckedListBox14.Location = New System.Drawing.Point(32, 32)
        Me.CheckedListBox14.Name = "CheckedListBox14"
        Me.CheckedListBox14.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox14.TabIndex = 44
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Location = New System.Drawing.Point(24, 24)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox26.TabIndex = 43
        Me.CheckBox26.Text = "CheckBox26"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Location = New System.Drawing.Point(16, 16)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox27.TabIndex = 42
        Me.CheckBox27.Text = "CheckBox27"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckedListBox15
        '
        Me.CheckedListBox15.FormattingEnabled = True
        Me.CheckedListBox15.Location = New System.Drawing.Point(40, 40)
        Me.CheckedListBox15.Name = "CheckedListBox15"
        Me.CheckedListBox15.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox15.TabIndex = 47
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Location = New System.Drawing.Point(32, 32)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox28.TabIndex = 46
        Me.CheckBox28.Text = "CheckBox28"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Location = New System.Drawing.Point(24, 24)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox29.TabIndex = 45
        Me.CheckBox29.Text = "CheckBox29"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckedListBox16
        '
        Me.CheckedListBox16.FormattingEnabled = True
        Me.CheckedListBox16.Location = New System.Drawing.Point(48, 48)
        Me.CheckedListBox16.Name = "CheckedListBox16"
        Me.CheckedListBox16.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox16.TabIndex = 50
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Location = New System.Drawing.Point(40, 40)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox30.TabIndex = 49
        Me.CheckBox30.Text = "CheckBox30"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Location = New System.Drawing.Point(32, 32)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox31.TabIndex = 48
        Me.CheckBox31.Text = "CheckBox31"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckedListBox17
        '
        Me.CheckedListBox17.FormattingEnabled = True
        Me.CheckedListBox17.Location = New System.Drawing.Point(56, 56)
        Me.CheckedListBox17.Name = "CheckedListBox17"
        Me.CheckedListBox17.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox17.TabIndex = 53
        '
        'CheckBox32
        '
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Location = New System.Drawing.Point(48, 48)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox32.TabIndex = 52
        Me.CheckBox32.Text = "CheckBox32"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Location = New System.Drawing.Point(40, 40)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox33.TabIndex = 51
        Me.CheckBox33.Text = "CheckBox33"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckedListBox18
        '
        Me.CheckedListBox18.FormattingEnabled = True
        Me.CheckedListBox18.Location = New System.Drawing.Point(64, 64)
        Me.CheckedListBox18.Name = "CheckedListBox18"
        Me.CheckedListBox18.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox18.TabIndex = 56
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Location = New System.Drawing.Point(56, 56)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox34.TabIndex = 55
        Me.CheckBox34.Text = "CheckBox34"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Location = New System.Drawing.Point(48, 48)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox35.TabIndex = 54
        Me.CheckBox35.Text = "CheckBox35"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckedListBox19
        '
        Me.CheckedListBox19.FormattingEnabled = True
        Me.CheckedListBox19.Location = New System.Drawing.Point(72, 72)
        Me.CheckedListBox19.Name = "CheckedListBox19"
        Me.CheckedListBox19.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox19.TabIndex = 59
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Location = New System.Drawing.Point(64, 64)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox36.TabIndex = 58
        Me.CheckBox36.Text = "CheckBox36"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'CheckBox37
        '
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Location = New System.Drawing.Point(56, 56)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox37.TabIndex = 57
        Me.CheckBox37.Text = "CheckBox37"
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'CheckedListBox20
        '
        Me.CheckedListBox20.FormattingEnabled = True
        Me.CheckedListBox20.Location = New System.Drawing.Point(80, 80)
        Me.CheckedListBox20.Name = "CheckedListBox20"
        Me.CheckedListBox20.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox20.TabIndex = 62
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Location = New System.Drawing.Point(72, 72)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox38.TabIndex = 61
        Me.CheckBox38.Text = "CheckBox38"
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Location = New System.Drawing.Point(64, 64)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox39.TabIndex = 60
        Me.CheckBox39.Text = "CheckBox39"
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'CheckedListBox21
        '
        Me.CheckedListBox21.FormattingEnabled = True
        Me.CheckedListBox21.Location = New System.Drawing.Point(88, 88)
        Me.CheckedListBox21.Name = "CheckedListBox21"
        Me.CheckedListBox21.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox21.TabIndex = 65
        '
        'CheckBox40
        '
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Location = New System.Drawing.Point(80, 80)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox40.TabIndex = 64
        Me.CheckBox40.Text = "CheckBox40"
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'CheckBox41
        '
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.Location = New System.Drawing.Point(72, 72)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox41.TabIndex = 63
        Me.CheckBox41.Text = "CheckBox41"
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'CheckedListBox22
        '
        Me.CheckedListBox22.FormattingEnabled = True
        Me.CheckedListBox22.Location = New System.Drawing.Point(96, 96)
        Me.CheckedListBox22.Name = "CheckedListBox22"
        Me.CheckedListBox22.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox22.TabIndex = 68
        '
        'CheckBox42
        '
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.Location = New System.Drawing.Point(88, 88)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox42.TabIndex = 67
        Me.CheckBox42.Text = "CheckBox42"
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Location = New System.Drawing.Point(80, 80)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox43.TabIndex = 66
        Me.CheckBox43.Text = "CheckBox43"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'CheckedListBox23
        '
        Me.CheckedListBox23.FormattingEnabled = True
        Me.CheckedListBox23.Location = New System.Drawing.Point(104, 104)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()

    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'CheckBox136
        '
        Me.CheckBox136.AutoSize = True
        Me.CheckBox136.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox136.Name = "CheckBox136"
        Me.CheckBox136.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox136.TabIndex = 208
        Me.CheckBox136.Text = "CheckBox136"
        Me.CheckBox136.UseVisualStyleBackColor = True
        '
        'CheckBox137
        '
        Me.CheckBox137.AutoSize = True
        Me.CheckBox137.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox137.Name = "CheckBox137"
        Me.CheckBox137.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox137.TabIndex = 207
        Me.CheckBox137.Text = "CheckBox137"
        Me.CheckBox137.UseVisualStyleBackColor = True
        '
        'CheckedListBox70
        '
        Me.CheckedListBox70.FormattingEnabled = True
        Me.CheckedListBox70.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox70.Name = "CheckedListBox70"
        Me.CheckedListBox70.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox70.TabIndex = 212
        '
        'CheckBox138
        '
        Me.CheckBox138.AutoSize = True
        Me.CheckBox138.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox138.Name = "CheckBox138"
        Me.CheckBox138.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox138.TabIndex = 211
        Me.CheckBox138.Text = "CheckBox138"
        Me.CheckBox138.UseVisualStyleBackColor = True
        '
        'CheckBox139
        '
        Me.CheckBox139.AutoSize = True
        Me.CheckBox139.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox139.Name = "CheckBox139"
        Me.CheckBox139.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox139.TabIndex = 210
        Me.CheckBox139.Text = "CheckBox139"
        Me.CheckBox139.UseVisualStyleBackColor = True
        '
        'CheckedListBox71
        '
        Me.CheckedListBox71.FormattingEnabled = True
        Me.CheckedListBox71.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox71.Name = "CheckedListBox71"
        Me.CheckedListBox71.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox71.TabIndex = 215
        '
        'CheckBox140
        '
        Me.CheckBox140.AutoSize = True
        Me.CheckBox140.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox140.Name = "CheckBox140"
        Me.CheckBox140.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox140.TabIndex = 214
        Me.CheckBox140.Text = "CheckBox140"
        Me.CheckBox140.UseVisualStyleBackColor = True
        '
        'CheckBox141
        '
        Me.CheckBox141.AutoSize = True
        Me.CheckBox141.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox141.Name = "CheckBox141"
        Me.CheckBox141.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox141.TabIndex = 213
        Me.CheckBox141.Text = "CheckBox141"
        Me.CheckBox141.UseVisualStyleBackColor = True
        '
        'CheckedListBox72
        '
        Me.CheckedListBox72.FormattingEnabled = True
        Me.CheckedListBox72.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox72.Name = "CheckedListBox72"
        Me.CheckedListBox72.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox72.TabIndex = 218
        '
        'CheckBox142
        '
        Me.CheckBox142.AutoSize = True
        Me.CheckBox142.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox142.Name = "CheckBox142"
        Me.CheckBox142.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox142.TabIndex = 217
        Me.CheckBox142.Text = "CheckBox142"
        Me.CheckBox142.UseVisualStyleBackColor = True
        '
        'CheckBox143
        '
        Me.CheckBox143.AutoSize = True
        Me.CheckBox143.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox143.Name = "CheckBox143"
        Me.CheckBox143.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox143.TabIndex = 216
        Me.CheckBox143.Text = "CheckBox143"
        Me.CheckBox143.UseVisualStyleBackColor = True
        '
        'CheckedListBox73
        '
        Me.CheckedListBox73.FormattingEnabled = True
        Me.CheckedListBox73.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox73.Name = "CheckedListBox73"
        Me.CheckedListBox73.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox73.TabIndex = 221
        '
        'CheckBox144
        '
        Me.CheckBox144.AutoSize = True
        Me.CheckBox144.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox144.Name = "CheckBox144"
        Me.CheckBox144.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox144.TabIndex = 220
        Me.CheckBox144.Text = "CheckBox144"
        Me.CheckBox144.UseVisualStyleBackColor = True
        '
        'CheckBox145
        '
        Me.CheckBox145.AutoSize = True
        Me.CheckBox145.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox145.Name = "CheckBox145"
        Me.CheckBox145.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox145.TabIndex = 219
        Me.CheckBox145.Text = "CheckBox145"
        Me.CheckBox145.UseVisualStyleBackColor = True
        '
        'CheckedListBox74
        '
        Me.CheckedListBox74.FormattingEnabled = True
        Me.CheckedListBox74.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox74.Name = "CheckedListBox74"
        Me.CheckedListBox74.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox74.TabIndex = 224
        '
        'CheckBox146
        '
        Me.CheckBox146.AutoSize = True
        Me.CheckBox146.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox146.Name = "CheckBox146"
        Me.CheckBox146.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox146.TabIndex = 223
        Me.CheckBox146.Text = "CheckBox146"
        Me.CheckBox146.UseVisualStyleBackColor = True
        '
        'CheckBox147
        '
        Me.CheckBox147.AutoSize = True
        Me.CheckBox147.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox147.Name = "CheckBox147"
        Me.CheckBox147.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox147.TabIndex = 222
        Me.CheckBox147.Text = "CheckBox147"
        Me.CheckBox147.UseVisualStyleBackColor = True
        '
        'CheckedListBox75
        '
        Me.CheckedListBox75.FormattingEnabled = True
        Me.CheckedListBox75.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox75.Name = "CheckedListBox75"
        Me.CheckedListBox75.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox75.TabIndex = 227
        '
        'CheckBox148
        '
        Me.CheckBox148.AutoSize = True
        Me.CheckBox148.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox148.Name = "CheckBox148"
        Me.CheckBox148.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox148.TabIndex = 226
        Me.CheckBox148.Text = "CheckBox148"
        Me.CheckBox148.UseVisualStyleBackColor = True
        '
        'CheckBox149
        '
        Me.CheckBox149.AutoSize = True
        Me.CheckBox149.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox149.Name = "CheckBox149"
        Me.CheckBox149.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox149.TabIndex = 225
        Me.CheckBox149.Text = "CheckBox149"
        Me.CheckBox149.UseVisualStyleBackColor = True
        '
        'CheckedListBox76
        '
        Me.CheckedListBox76.FormattingEnabled = True
        Me.CheckedListBox76.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox76.Name = "CheckedListBox76"
        Me.CheckedListBox76.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox76.TabIndex = 230
        '
        'CheckBox150
        '
        Me.CheckBox150.AutoSize = True
        Me.CheckBox150.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox150.Name = "CheckBox150"
        Me.CheckBox150.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox150.TabIndex = 229
        Me.CheckBox150.Text = "CheckBox150"
        Me.CheckBox150.UseVisualStyleBackColor = True
        '
        'CheckBox151
        '
        Me.CheckBox151.AutoSize = True
        Me.CheckBox151.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox151.Name = "CheckBox151"
        Me.CheckBox151.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox151.TabIndex = 228
        Me.CheckBox151.Text = "CheckBox151"
        Me.CheckBox151.UseVisualStyleBackColor = True
        '
        'CheckedListBox77
        '
        Me.CheckedListBox77.FormattingEnabled = True
        Me.CheckedListBox77.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox77.Name = "CheckedListBox77"
        Me.CheckedListBox77.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox77.TabIndex = 233
        '
        'CheckBox152
        '
        Me.CheckBox152.AutoSize = True
        Me.CheckBox152.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox152.Name = "CheckBox152"
        Me.CheckBox152.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox152.TabIndex = 232
        Me.CheckBox152.Text = "CheckBox152"
        Me.CheckBox152.UseVisualStyleBackColor = True
        '
        'CheckBox153
        '
        Me.CheckBox153.AutoSize = True
        Me.CheckBox153.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox153.Name = "CheckBox153"
        Me.CheckBox153.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox153.TabIndex = 231
        Me.CheckBox153.Text = "CheckBox153"
        Me.CheckBox153.UseVisualStyleBackColor = True
        '
        'CheckedListBox78
        '
        Me.CheckedListBox78.FormattingEnabled = True
        Me.CheckedListBox78.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox78.Name = "CheckedListBox78"
        Me.CheckedListBox78.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox78.TabIndex = 236
        '
        'CheckBox154
        '
        Me.CheckBox154.AutoSize = True
        Me.CheckBox154.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox154.Name = "CheckBox154"
        Me.CheckBox154.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox154.TabIndex = 235
        Me.CheckBox154.Text = "CheckBox154"
        Me.CheckBox154.UseVisualStyleBackColor = True
        '
        'CheckBox155
        '
        Me.CheckBox155.AutoSize = True
        Me.CheckBox155.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox155.Name = "CheckBox155"
        Me.CheckBox155.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox155.TabIndex = 234
        Me.CheckBox155.Text = "CheckBox155"
        Me.CheckBox155.UseVisualStyleBackColor = True
        '
        'CheckedListBox79
        '
        Me.CheckedListBox79.FormattingEnabled = True
        Me.CheckedListBox79.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox79.Name = "CheckedListBox79"
        Me.CheckedListBox79.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox79.TabIndex = 239
        '
        'CheckBox156
        '
        Me.CheckBox156.AutoSize = True
        Me.CheckBox156.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox156.Name = "CheckBox156"
        Me.CheckBox156.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox156.TabIndex = 238
        Me.CheckBox156.Text = "CheckBox156"
        Me.CheckBox156.UseVisualStyleBackColor = True
        '
        'CheckBox157
        '
        Me.CheckBox157.AutoSize = True
        Me.CheckBox157.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox157.Name = "CheckBox157"
        Me.CheckBox157.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox157.TabIndex = 237
        Me.CheckBox157.Text = "CheckBox157"
        Me.CheckBox157.UseVisualStyleBackColor = True
        '
        'CheckedListBox80
        '
        Me.CheckedListBox80.FormattingEnabled = True
        Me.CheckedListBox80.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox80.Name = "CheckedListBox80"
        Me.CheckedListBox80.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox80.TabIndex = 242
        '
        'CheckBox158
        '
        Me.CheckBox158.AutoSize = True
        Me.CheckBox158.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox158.Name = "CheckBox158"
        Me.CheckBox158.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox158.TabIndex = 241
        Me.CheckBox158.Text = "CheckBox158"
        Me.CheckBox158.UseVisualStyleBackColor = True
        '
        'CheckBox159
        '
        Me.CheckBox159.AutoSize = True
        Me.CheckBox159.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox159.Name = "CheckBox159"
        Me.CheckBox159.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox159.TabIndex = 240
        Me.CheckBox159.Text = "CheckBox159"
        Me.CheckBox159.UseVisualStyleBackColor = True
        '
        'CheckedListBox81
        '
        Me.CheckedListBox81.FormattingEnabled = True
        Me.CheckedListBox81.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox81.Name = "CheckedListBox81"
        Me.CheckedListBox81.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox81.TabIndex = 245
        '
        'CheckBox160
        '
        Me.CheckBox160.AutoSize = True
        Me.CheckBox160.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox160.Name = "CheckBox160"
        Me.CheckBox160.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox160.TabIndex = 244
        Me.CheckBox160.Text = "CheckBox160"
        Me.CheckBox160.UseVisualStyleBackColor = True
        '
        'CheckBox161
        '
        Me.CheckBox161.AutoSize = True
        Me.CheckBox161.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox161.Name = "CheckBox161"
        Me.CheckBox161.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox161.TabIndex = 243
        Me.CheckBox161.Text = "CheckBox161"
        Me.CheckBox161.UseVisualStyleBackColor = True
        '
        'CheckedListBox82
        '
        Me.CheckedListBox82.FormattingEnabled = True
        Me.CheckedListBox82.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox82.Name = "CheckedListBox82"
        Me.CheckedListBox82.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox82.TabIndex = 248
        '
        'CheckBox162
        '
        Me.CheckBox162.AutoSize = True
        Me.CheckBox162.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox162.Name = "CheckBox162"
        Me.CheckBox162.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox162.TabIndex = 247
        Me.CheckBox162.Text = "CheckBox162"
        Me.CheckBox162.UseVisualStyleBackColor = True
        '
        'CheckBox163
        '
        Me.CheckBox163.AutoSize = True
        Me.CheckBox163.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox163.Name = "CheckBox163"
        Me.CheckBox163.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox163.TabIndex = 246
        Me.CheckBox163.Text = "CheckBox163"
        Me.CheckBox163.UseVisualStyleBackColor = True
        '
        'CheckedListBox83
        '
        Me.CheckedListBox83.FormattingEnabled = True
        Me.CheckedListBox83.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox83.Name = "CheckedListBox83"
        Me.CheckedListBox83.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox83.TabIndex = 251
        '
        'CheckBox164
        '
        Me.CheckBox164.AutoSize = True
        Me.CheckBox164.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox164.Name = "CheckBox164"
        Me.CheckBox164.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox164.TabIndex = 250
        Me.CheckBox164.Text = "CheckBox164"
        Me.CheckBox164.UseVisualStyleBackColor = True
        '
        'CheckBox165
        '
        Me.CheckBox165.AutoSize = True
        Me.CheckBox165.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox165.Name = "CheckBox165"
        Me.CheckBox165.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox165.TabIndex = 249
        Me.CheckBox165.Text = "CheckBox165"
        Me.CheckBox165.UseVisualStyleBackColor = True
        '
        'CheckedListBox84
        '
        Me.CheckedListBox84.FormattingEnabled = True
        Me.CheckedListBox84.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox84.Name = "CheckedListBox84"
        Me.CheckedListBox84.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox84.TabIndex = 254
        '
        'CheckBox166
        '
        Me.CheckBox166.AutoSize = True
        Me.CheckBox166.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox166.Name = "CheckBox166"
        Me.CheckBox166.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox166.TabIndex = 253
        Me.CheckBox166.Text = "CheckBox166"
        Me.CheckBox166.UseVisualStyleBackColor = True
        '
        'CheckBox167
        '
        Me.CheckBox167.AutoSize = True
        Me.CheckBox167.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox167.Name = "CheckBox167"
        Me.CheckBox167.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox167.TabIndex = 252
        Me.CheckBox167.Text = "CheckBox167"
        Me.CheckBox167.UseVisualStyleBackColor = True
        '
        'CheckedListBox85
        '
        Me.CheckedListBox85.FormattingEnabled = True
        Me.CheckedListBox85.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox85.Name = "CheckedListBox85"
        Me.CheckedListBox85.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox85.TabIndex = 257
        '
        'CheckBox168
        '
        Me.CheckBox168.AutoSize = True
        Me.CheckBox168.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox168.Name = "CheckBox168"
        Me.CheckBox168.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox168.TabIndex = 256
        Me.CheckBox168.Text = "CheckBox168"
        Me.CheckBox168.UseVisualStyleBackColor = True
        '
        'CheckBox169
        '
        Me.CheckBox169.AutoSize = True
        Me.CheckBox169.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox169.Name = "CheckBox169"
        Me.CheckBox169.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox169.TabIndex = 255
        Me.CheckBox169.Text = "CheckBox169"
        Me.CheckBox169.UseVisualStyleBackColor = True
        '
        'CheckedListBox86
        '
        Me.CheckedListBox86.FormattingEnabled = True
        Me.CheckedListBox86.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox86.Name = "CheckedListBox86"
        Me.CheckedListBox86.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox86.TabIndex = 260
        '
        'CheckBox170
        '
        Me.CheckBox170.AutoSize = True
        Me.CheckBox170.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox170.Name = "CheckBox170"
        Me.CheckBox170.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox170.TabIndex = 259
        Me.CheckBox170.Text = "CheckBox170"
        Me.CheckBox170.UseVisualStyleBackColor = True
        '
        'CheckBox171
        '
        Me.CheckBox171.AutoSize = True
        Me.CheckBox171.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox171.Name = "CheckBox171"
        Me.CheckBox171.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox171.TabIndex = 258
        Me.CheckBox171.Text = "CheckBox171"
        Me.CheckBox171.UseVisualStyleBackColor = True
        '
        'CheckedListBox87
        '
        Me.CheckedListBox87.FormattingEnabled = True
        Me.CheckedListBox87.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox87.Name = "CheckedListBox87"
        Me.CheckedListBox87.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox87.TabIndex = 263
        '
        'CheckBox172
        '
        Me.CheckBox172.AutoSize = True
        Me.CheckBox172.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox172.Name = "CheckBox172"
        Me.CheckBox172.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox172.TabIndex = 262
        Me.CheckBox172.Text = "CheckBox172"
        Me.CheckBox172.UseVisualStyleBackColor = True
        '
        'CheckBox173
        '
        Me.CheckBox173.AutoSize = True
        Me.CheckBox173.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox173.Name = "CheckBox173"
        Me.CheckBox173.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox173.TabIndex = 261
        Me.CheckBox173.Text = "CheckBox173"
        Me.CheckBox173.UseVisualStyleBackColor = True
        '
        'CheckedListBox88
        '
        Me.CheckedListBox88.FormattingEnabled = True
        Me.CheckedListBox88.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox88.Name = "CheckedListBox88"
        Me.CheckedListBox88.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox88.TabIndex = 266
        '
        'CheckBox174
        '
        Me.CheckBox174.AutoSize = True
        Me.CheckBox174.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox174.Name = "CheckBox174"
        Me.CheckBox174.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox174.TabIndex = 265
        Me.CheckBox174.Text = "CheckBox174"
        Me.CheckBox174.UseVisualStyleBackColor = True
        '
        'CheckBox175
        '
        Me.CheckBox175.AutoSize = True
        Me.CheckBox175.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox175.Name = "CheckBox175"
        Me.CheckBox175.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox175.TabIndex = 264
        Me.CheckBox175.Text = "CheckBox175"
        Me.CheckBox175.UseVisualStyleBackColor = True
        '
        'CheckedListBox89
        '
        Me.CheckedListBox89.FormattingEnabled = True
        Me.CheckedListBox89.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox89.Name = "CheckedListBox89"
        Me.CheckedListBox89.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox89.TabIndex = 269
        '
        'CheckBox176
        '
        Me.CheckBox176.AutoSize = True
        Me.CheckBox176.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox176.Name = "CheckBox176"
        Me.CheckBox176.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox176.TabIndex = 268
        Me.CheckBox176.Text = "CheckBox176"
        Me.CheckBox176.UseVisualStyleBackColor = True
        '
        'CheckBox177
        '
        Me.CheckBox177.AutoSize = True
        Me.CheckBox177.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox177.Name = "CheckBox177"
        Me.CheckBox177.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox177.TabIndex = 267
        Me.CheckBox177.Text = "CheckBox177"
        Me.CheckBox177.UseVisualStyleBackColor = True
        '
        'CheckedListBox90
        '
        Me.CheckedListBox90.FormattingEnabled = True
        Me.CheckedListBox90.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox90.Name = "CheckedListBox90"
        Me.CheckedListBox90.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox90.TabIndex = 272
        '
        'CheckBox178
        '
        Me.CheckBox178.AutoSize = True
        Me.CheckBox178.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox178.Name = "CheckBox178"
        Me.CheckBox178.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox178.TabIndex = 271
        Me.CheckBox178.Text = "CheckBox178"
        Me.CheckBox178.UseVisualStyleBackColor = True
        '
        'CheckBox179
        '
        Me.CheckBox179.AutoSize = True
        Me.CheckBox179.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox179.Name = "CheckBox179"
        Me.CheckBox179.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox179.TabIndex = 270
        Me.CheckBox179.Text = "CheckBox179"
        Me.CheckBox179.UseVisualStyleBackColor = True
        '
        'CheckedListBox91
        '
        Me.CheckedListBox91.FormattingEnabled = True
        Me.CheckedListBox91.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox91.Name = "CheckedListBox91"
        Me.CheckedListBox91.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox91.TabIndex = 275
        '
        'CheckBox180
        '
        Me.CheckBox180.AutoSize = True
        Me.CheckBox180.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox180.Name = "CheckBox180"
        Me.CheckBox180.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox180.TabIndex = 274
        Me.CheckBox180.Text = "CheckBox180"
        Me.CheckBox180.UseVisualStyleBackColor = True
        '
        'CheckBox181
        '
        Me.CheckBox181.AutoSize = True
        Me.CheckBox181.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox181.Name = "CheckBox181"
        Me.CheckBox181.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox181.TabIndex = 273
        Me.CheckBox181.Text = "CheckBox181"
        Me.CheckBox181.UseVisualStyleBackColor = True
        '
        'CheckedListBox92
        '
        Me.CheckedListBox92.FormattingEnabled = True
        Me.CheckedListBox92.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox92.Name = "CheckedListBox92"
        Me.CheckedListBox92.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox92.TabIndex = 278
        '
        'CheckBox182
        '
        Me.CheckBox182.AutoSize = True
        Me.CheckBox182.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox182.Name = "CheckBox182"
        Me.CheckBox182.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox182.TabIndex = 277
        Me.CheckBox182.Text = "CheckBox182"
        Me.CheckBox182.UseVisualStyleBackColor = True
        '
        'CheckBox183
        '
        Me.CheckBox183.AutoSize = True
        Me.CheckBox183.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox183.Name = "CheckBox183"
        Me.CheckBox183.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox183.TabIndex = 276
        Me.CheckBox183.Text = "CheckBox183"
        Me.CheckBox183.UseVisualStyleBackColor = True
        '
        'CheckedListBox93
        '
        Me.CheckedListBox93.FormattingEnabled = True
        Me.CheckedListBox93.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox93.Name = "CheckedListBox93"
        Me.CheckedListBox93.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox93.TabIndex = 281
        '
        'CheckBox184
        '
        Me.CheckBox184.AutoSize = True
        Me.CheckBox184.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox184.Name = "CheckBox184"
        Me.CheckBox184.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox184.TabIndex = 280
        Me.CheckBox184.Text = "CheckBox184"
        Me.CheckBox184.UseVisualStyleBackColor = True
        '
        'CheckBox185
        '
        Me.CheckBox185.AutoSize = True
        Me.CheckBox185.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox185.Name = "CheckBox185"
        Me.CheckBox185.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox185.TabIndex = 279
        Me.CheckBox185.Text = "CheckBox185"
        Me.CheckBox185.UseVisualStyleBackColor = True
        '
        'CheckedListBox94
        '
        Me.CheckedListBox94.FormattingEnabled = True
        Me.CheckedListBox94.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox94.Name = "CheckedListBox94"
        Me.CheckedListBox94.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox94.TabIndex = 284
        '
        'CheckBox186
        '
        Me.CheckBox186.AutoSize = True
        Me.CheckBox186.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox186.Name = "CheckBox186"
        Me.CheckBox186.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox186.TabIndex = 283
        Me.CheckBox186.Text = "CheckBox186"
        Me.CheckBox186.UseVisualStyleBackColor = True
        '
        'CheckBox187
        '
        Me.CheckBox187.AutoSize = True
        Me.CheckBox187.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox187.Name = "CheckBox187"
        Me.CheckBox187.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox187.TabIndex = 282
        Me.CheckBox187.Text = "CheckBox187"
        Me.CheckBox187.UseVisualStyleBackColor = True
        '
        'CheckedListBox95
        '
        Me.CheckedListBox95.FormattingEnabled = True
        Me.CheckedListBox95.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox95.Name = "CheckedListBox95"
        Me.CheckedListBox95.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox95.TabIndex = 287
        '
        'CheckBox188
        '
        Me.CheckBox188.AutoSize = True
        Me.CheckBox188.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox188.Name = "CheckBox188"
        Me.CheckBox188.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox188.TabIndex = 286
        Me.CheckBox188.Text = "CheckBox188"
        Me.CheckBox188.UseVisualStyleBackColor = True
        '
        'CheckBox189
        '
        Me.CheckBox189.AutoSize = True
        Me.CheckBox189.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox189.Name = "CheckBox189"
        Me.CheckBox189.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox189.TabIndex = 285
        Me.CheckBox189.Text = "CheckBox189"
        Me.CheckBox189.UseVisualStyleBackColor = True
        '
        'CheckedListBox96
        '
        Me.CheckedListBox96.FormattingEnabled = True
        Me.CheckedListBox96.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox96.Name = "CheckedListBox96"
        Me.CheckedListBox96.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox96.TabIndex = 290
        '
        'CheckBox190
        '
        Me.CheckBox190.AutoSize = True
        Me.CheckBox190.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox190.Name = "CheckBox190"
        Me.CheckBox190.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox190.TabIndex = 289
        Me.CheckBox190.Text = "CheckBox190"
        Me.CheckBox190.UseVisualStyleBackColor = True
        '
        'CheckBox191
        '
        Me.CheckBox191.AutoSize = True
        Me.CheckBox191.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox191.Name = "CheckBox191"
        Me.CheckBox191.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox191.TabIndex = 288
        Me.CheckBox191.Text = "CheckBox191"
        Me.CheckBox191.UseVisualStyleBackColor = True
        '
        'CheckedListBox97
        '
        Me.CheckedListBox97.FormattingEnabled = True
        Me.CheckedListBox97.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox97.Name = "CheckedListBox97"
        Me.CheckedListBox97.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox97.TabIndex = 293
        '
        'CheckBox192
        '
        Me.CheckBox192.AutoSize = True
        Me.CheckBox192.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox192.Name = "CheckBox192"
        Me.CheckBox192.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox192.TabIndex = 292
        Me.CheckBox192.Text = "CheckBox192"
        Me.CheckBox192.UseVisualStyleBackColor = True
        '
        'CheckBox193
        '
        Me.CheckBox193.AutoSize = True
        Me.CheckBox193.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox193.Name = "CheckBox193"
        Me.CheckBox193.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox193.TabIndex = 291
        Me.CheckBox193.Text = "CheckBox193"
        Me.CheckBox193.UseVisualStyleBackColor = True
        '
        'CheckedListBox98
        '
        Me.CheckedListBox98.FormattingEnabled = True
        Me.CheckedListBox98.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox98.Name = "CheckedListBox98"
        Me.CheckedListBox98.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox98.TabIndex = 296
        '
        'CheckBox194
        '
        Me.CheckBox194.AutoSize = True
        Me.CheckBox194.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox194.Name = "CheckBox194"
        Me.CheckBox194.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox194.TabIndex = 295
        Me.CheckBox194.Text = "CheckBox194"
        Me.CheckBox194.UseVisualStyleBackColor = True
        '
        'CheckBox195
        '
        Me.CheckBox195.AutoSize = True
        Me.CheckBox195.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox195.Name = "CheckBox195"
        Me.CheckBox195.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox195.TabIndex = 294
        Me.CheckBox195.Text = "CheckBox195"
        Me.CheckBox195.UseVisualStyleBackColor = True
        '
        'CheckedListBox99
        '
        Me.CheckedListBox99.FormattingEnabled = True
        Me.CheckedListBox99.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox99.Name = "CheckedListBox99"
        Me.CheckedListBox99.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox99.TabIndex = 299
        '
        'CheckBox196
        '
        Me.CheckBox196.AutoSize = True
        Me.CheckBox196.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox196.Name = "CheckBox196"
        Me.CheckBox196.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox196.TabIndex = 298
        Me.CheckBox196.Text = "CheckBox196"
        Me.CheckBox196.UseVisualStyleBackColor = True
        '
        'CheckBox197
        '
        Me.CheckBox197.AutoSize = True
        Me.CheckBox197.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox197.Name = "CheckBox197"
        Me.CheckBox197.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox197.TabIndex = 297
        Me.CheckBox197.Text = "CheckBox197"
        Me.CheckBox197.UseVisualStyleBackColor = True
        '
        'CheckedListBox100
        '
        Me.CheckedListBox100.FormattingEnabled = True
        Me.CheckedListBox100.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox100.Name = "CheckedListBox100"
        Me.CheckedListBox100.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox100.TabIndex = 302
        '
        'CheckBox198
        '
        Me.CheckBox198.AutoSize = True
        Me.CheckBox198.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox198.Name = "CheckBox198"
        Me.CheckBox198.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox198.TabIndex = 301
        Me.CheckBox198.Text = "CheckBox198"
        Me.CheckBox198.UseVisualStyleBackColor = True
        '
        'CheckBox199
        '
        Me.CheckBox199.AutoSize = True
        Me.CheckBox199.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox199.Name = "CheckBox199"
        Me.CheckBox199.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox199.TabIndex = 300
        Me.CheckBox199.Text = "CheckBox199"
        Me.CheckBox199.UseVisualStyleBackColor = True
        '
        'CheckedListBox101
        '
        Me.CheckedListBox101.FormattingEnabled = True
        Me.CheckedListBox101.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox101.Name = "CheckedListBox101"
        Me.CheckedListBox101.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox101.TabIndex = 305
        '
        'CheckBox200
        '
        Me.CheckBox200.AutoSize = True
        Me.CheckBox200.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox200.Name = "CheckBox200"
        Me.CheckBox200.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox200.TabIndex = 304
        Me.CheckBox200.Text = "CheckBox200"
        Me.CheckBox200.UseVisualStyleBackColor = True
        '
        'CheckBox201
        '
        Me.CheckBox201.AutoSize = True
        Me.CheckBox201.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox201.Name = "CheckBox201"
        Me.CheckBox201.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox201.TabIndex = 303
        Me.CheckBox201.Text = "CheckBox201"
        Me.CheckBox201.UseVisualStyleBackColor = True
        '
        'CheckedListBox102
        '
        Me.CheckedListBox102.FormattingEnabled = True
        Me.CheckedListBox102.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox102.Name = "CheckedListBox102"
        Me.CheckedListBox102.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox102.TabIndex = 308
        '
        'CheckBox202
        '
        Me.CheckBox202.AutoSize = True
        Me.CheckBox202.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox202.Name = "CheckBox202"
        Me.CheckBox202.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox202.TabIndex = 307
        Me.CheckBox202.Text = "CheckBox202"
        Me.CheckBox202.UseVisualStyleBackColor = True
        '
        'CheckBox203
        '
        Me.CheckBox203.AutoSize = True
        Me.CheckBox203.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox203.Name = "CheckBox203"
        Me.CheckBox203.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox203.TabIndex = 306
        Me.CheckBox203.Text = "CheckBox203"
        Me.CheckBox203.UseVisualStyleBackColor = True
        '
        'CheckedListBox103
        '
        Me.CheckedListBox103.FormattingEnabled = True
        Me.CheckedListBox103.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox103.Name = "CheckedListBox103"
        Me.CheckedListBox103.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox103.TabIndex = 311
        '
        'CheckBox204
        '
        Me.CheckBox204.AutoSize = True
        Me.CheckBox204.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox204.Name = "CheckBox204"
        Me.CheckBox204.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox204.TabIndex = 310
        Me.CheckBox204.Text = "CheckBox204"
        Me.CheckBox204.UseVisualStyleBackColor = True
        '
        'CheckBox205
        '
        Me.CheckBox205.AutoSize = True
        Me.CheckBox205.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox205.Name = "CheckBox205"
        Me.CheckBox205.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox205.TabIndex = 309
        Me.CheckBox205.Text = "CheckBox205"
        Me.CheckBox205.UseVisualStyleBackColor = True
        '
        'CheckedListBox104
        '
        Me.CheckedListBox104.FormattingEnabled = True
        Me.CheckedListBox104.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox104.Name = "CheckedListBox104"
        Me.CheckedListBox104.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox104.TabIndex = 314
        '
        'CheckBox206
        '
        Me.CheckBox206.AutoSize = True
        Me.CheckBox206.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox206.Name = "CheckBox206"
        Me.CheckBox206.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox206.TabIndex = 313
        Me.CheckBox206.Text = "CheckBox206"
        Me.CheckBox206.UseVisualStyleBackColor = True
        '
        'CheckBox207
        '
        Me.CheckBox207.AutoSize = True
        Me.CheckBox207.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox207.Name = "CheckBox207"
        Me.CheckBox207.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox207.TabIndex = 312
        Me.CheckBox207.Text = "CheckBox207"
        Me.CheckBox207.UseVisualStyleBackColor = True
        '
        'CheckedListBox105
        '
        Me.CheckedListBox105.FormattingEnabled = True
        Me.CheckedListBox105.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox105.Name = "CheckedListBox105"
        Me.CheckedListBox105.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox105.TabIndex = 317
        '
        'CheckBox208
        '
        Me.CheckBox208.AutoSize = True
        Me.CheckBox208.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox208.Name = "CheckBox208"
        Me.CheckBox208.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox208.TabIndex = 316
        Me.CheckBox208.Text = "CheckBox208"
        Me.CheckBox208.UseVisualStyleBackColor = True
        '
        'CheckBox209
        '
        Me.CheckBox209.AutoSize = True
        Me.CheckBox209.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox209.Name = "CheckBox209"
        Me.CheckBox209.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox209.TabIndex = 315
        Me.CheckBox209.Text = "CheckBox209"
        Me.CheckBox209.UseVisualStyleBackColor = True
        '
        'CheckedListBox106
        '
        Me.CheckedListBox106.FormattingEnabled = True
        Me.CheckedListBox106.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox106.Name = "CheckedListBox106"
        Me.CheckedListBox106.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox106.TabIndex = 320
        '
        'CheckBox210
        '
        Me.CheckBox210.AutoSize = True
        Me.CheckBox210.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox210.Name = "CheckBox210"
        Me.CheckBox210.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox210.TabIndex = 319
        Me.CheckBox210.Text = "CheckBox210"
        Me.CheckBox210.UseVisualStyleBackColor = True
        '
        'CheckBox211
        '
        Me.CheckBox211.AutoSize = True
        Me.CheckBox211.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox211.Name = "CheckBox211"
        Me.CheckBox211.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox211.TabIndex = 318
        Me.CheckBox211.Text = "CheckBox211"
        Me.CheckBox211.UseVisualStyleBackColor = True
        '
        'CheckedListBox107
        '
        Me.CheckedListBox107.FormattingEnabled = True
        Me.CheckedListBox107.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox107.Name = "CheckedListBox107"
        Me.CheckedListBox107.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox107.TabIndex = 323
        '
        'CheckBox212
        '
        Me.CheckBox212.AutoSize = True
        Me.CheckBox212.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox212.Name = "CheckBox212"
        Me.CheckBox212.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox212.TabIndex = 322
        Me.CheckBox212.Text = "CheckBox212"
        Me.CheckBox212.UseVisualStyleBackColor = True
        '
        'CheckBox213
        '
        Me.CheckBox213.AutoSize = True
        Me.CheckBox213.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox213.Name = "CheckBox213"
        Me.CheckBox213.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox213.TabIndex = 321
        Me.CheckBox213.Text = "CheckBox213"
        Me.CheckBox213.UseVisualStyleBackColor = True
        '
        'CheckedListBox108
        '
        Me.CheckedListBox108.FormattingEnabled = True
        Me.CheckedListBox108.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox108.Name = "CheckedListBox108"
        Me.CheckedListBox108.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox108.TabIndex = 326
        '
        'CheckBox214
        '
        Me.CheckBox214.AutoSize = True
        Me.CheckBox214.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox214.Name = "CheckBox214"
        Me.CheckBox214.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox214.TabIndex = 325
        Me.CheckBox214.Text = "CheckBox214"
        Me.CheckBox214.UseVisualStyleBackColor = True
        '
        'CheckBox215
        '
        Me.CheckBox215.AutoSize = True
        Me.CheckBox215.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox215.Name = "CheckBox215"
        Me.CheckBox215.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox215.TabIndex = 324
        Me.CheckBox215.Text = "CheckBox215"
        Me.CheckBox215.UseVisualStyleBackColor = True
        '
        'CheckedListBox109
        '
        Me.CheckedListBox109.FormattingEnabled = True
        Me.CheckedListBox109.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox109.Name = "CheckedListBox109"
        Me.CheckedListBox109.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox109.TabIndex = 329
        '
        'CheckBox216
        '
        Me.CheckBox216.AutoSize = True
        Me.CheckBox216.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox216.Name = "CheckBox216"
        Me.CheckBox216.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox216.TabIndex = 328
        Me.CheckBox216.Text = "CheckBox216"
        Me.CheckBox216.UseVisualStyleBackColor = True
        '
        'CheckBox217
        '
        Me.CheckBox217.AutoSize = True
        Me.CheckBox217.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox217.Name = "CheckBox217"
        Me.CheckBox217.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox217.TabIndex = 327
        Me.CheckBox217.Text = "CheckBox217"
        Me.CheckBox217.UseVisualStyleBackColor = True
        '
        'CheckedListBox110
        '
        Me.CheckedListBox110.FormattingEnabled = True
        Me.CheckedListBox110.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox110.Name = "CheckedListBox110"
        Me.CheckedListBox110.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox110.TabIndex = 332
        '
        'CheckBox218
        '
        Me.CheckBox218.AutoSize = True
        Me.CheckBox218.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox218.Name = "CheckBox218"
        Me.CheckBox218.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox218.TabIndex = 331
        Me.CheckBox218.Text = "CheckBox218"
        Me.CheckBox218.UseVisualStyleBackColor = True
        '
        'CheckBox219
        '
        Me.CheckBox219.AutoSize = True
        Me.CheckBox219.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox219.Name = "CheckBox219"
        Me.CheckBox219.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox219.TabIndex = 330
        Me.CheckBox219.Text = "CheckBox219"
        Me.CheckBox219.UseVisualStyleBackColor = True
        '
        'CheckedListBox111
        '
        Me.CheckedListBox111.FormattingEnabled = True
        Me.CheckedListBox111.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox111.Name = "CheckedListBox111"
        Me.CheckedListBox111.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox111.TabIndex = 335
        '
        'CheckBox220
        '
        Me.CheckBox220.AutoSize = True
        Me.CheckBox220.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox220.Name = "CheckBox220"
        Me.CheckBox220.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox220.TabIndex = 334
        Me.CheckBox220.Text = "CheckBox220"
        Me.CheckBox220.UseVisualStyleBackColor = True
        '
        'CheckBox221
        '
        Me.CheckBox221.AutoSize = True
        Me.CheckBox221.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox221.Name = "CheckBox221"
        Me.CheckBox221.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox221.TabIndex = 333
        Me.CheckBox221.Text = "CheckBox221"
        Me.CheckBox221.UseVisualStyleBackColor = True
        '
        'CheckedListBox112
        '
        Me.CheckedListBox112.FormattingEnabled = True
        Me.CheckedListBox112.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox112.Name = "CheckedListBox112"
        Me.CheckedListBox112.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox112.TabIndex = 338
        '
        'CheckBox222
        '
        Me.CheckBox222.AutoSize = True
        Me.CheckBox222.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox222.Name = "CheckBox222"
        Me.CheckBox222.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox222.TabIndex = 337
        Me.CheckBox222.Text = "CheckBox222"
        Me.CheckBox222.UseVisualStyleBackColor = True
        '
        'CheckBox223
        '
        Me.CheckBox223.AutoSize = True
        Me.CheckBox223.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox223.Name = "CheckBox223"
        Me.CheckBox223.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox223.TabIndex = 336
        Me.CheckBox223.Text = "CheckBox223"
        Me.CheckBox223.UseVisualStyleBackColor = True
        '
        'CheckedListBox113
        '
        Me.CheckedListBox113.FormattingEnabled = True
        Me.CheckedListBox113.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox113.Name = "CheckedListBox113"
        Me.CheckedListBox113.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox113.TabIndex = 341
        '
        'CheckBox224
        '
        Me.CheckBox224.AutoSize = True
        Me.CheckBox224.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox224.Name = "CheckBox224"
        Me.CheckBox224.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox224.TabIndex = 340
        Me.CheckBox224.Text = "CheckBox224"
        Me.CheckBox224.UseVisualStyleBackColor = True
        '
        'CheckBox225
        '
        Me.CheckBox225.AutoSize = True
        Me.CheckBox225.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox225.Name = "CheckBox225"
        Me.CheckBox225.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox225.TabIndex = 339
        Me.CheckBox225.Text = "CheckBox225"
        Me.CheckBox225.UseVisualStyleBackColor = True
        '
        'CheckedListBox114
        '
        Me.CheckedListBox114.FormattingEnabled = True
        Me.CheckedListBox114.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox114.Name = "CheckedListBox114"
        Me.CheckedListBox114.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox114.TabIndex = 344
        '
        'CheckBox226
        '
        Me.CheckBox226.AutoSize = True
        Me.CheckBox226.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox226.Name = "CheckBox226"
        Me.CheckBox226.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox226.TabIndex = 343
        Me.CheckBox226.Text = "CheckBox226"
        Me.CheckBox226.UseVisualStyleBackColor = True
        '
        'CheckBox227
        '
        Me.CheckBox227.AutoSize = True
        Me.CheckBox227.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox227.Name = "CheckBox227"
        Me.CheckBox227.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox227.TabIndex = 342
        Me.CheckBox227.Text = "CheckBox227"
        Me.CheckBox227.UseVisualStyleBackColor = True
        '
        'CheckedListBox115
        '
        Me.CheckedListBox115.FormattingEnabled = True
    End Sub

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox37 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox42 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox43 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox46 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox47 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox48 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox49 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox50 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox51 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox52 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox53 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox54 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox55 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox56 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox57 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox58 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox59 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox60 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox61 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox62 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox63 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox64 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox65 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox66 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox67 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox68 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox69 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox70 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox71 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox72 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox73 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox74 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox75 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox76 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox77 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox78 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox79 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox80 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox81 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox82 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox83 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox84 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox85 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox86 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox87 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox88 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox89 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox90 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox91 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox92 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox93 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox94 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox95 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox96 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox97 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox98 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox99 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox100 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox101 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox102 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox103 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox104 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox105 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox106 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox107 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox108 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox109 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox110 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox111 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox112 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox113 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox114 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox115 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox116 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox117 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox118 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox119 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox120 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox121 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox122 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox123 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox124 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox125 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox126 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox127 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox128 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox129 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox130 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox131 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox132 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox133 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox134 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox135 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox136 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox137 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox138 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox139 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox140 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox141 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox142 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox143 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox144 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox145 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox146 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox147 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox148 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox149 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox150 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox151 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox152 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox153 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox154 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox155 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox156 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox157 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox158 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox159 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox160 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox161 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox162 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox163 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox164 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox165 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox166 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox167 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox168 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox169 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox170 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox171 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox172 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox173 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox174 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox175 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox176 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox177 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox178 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox179 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox180 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox181 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox182 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox183 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox184 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox185 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox186 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox187 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox188 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox189 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox190 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox191 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox192 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox193 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox194 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox195 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox196 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox197 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox198 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox199 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox200 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox201 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox202 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox203 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox204 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox205 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox206 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox207 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox208 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox209 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox210 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox211 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox212 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox213 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox214 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox215 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox216 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox217 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox218 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox219 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox220 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox221 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox222 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox223 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox224 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox225 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox226 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox227 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox228 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox229 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox230 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox231 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox232 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox233 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox234 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox235 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox236 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox237 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox238 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox239 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox240 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox241 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox242 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox243 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox244 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox245 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox246 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox247 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox248 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox249 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox250 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox251 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox252 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox253 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox254 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox255 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox256 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox257 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox258 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox259 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox2 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox3 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox4 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox5 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox6 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox7 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox8 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox9 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox10 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox11 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox12 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox13 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox14 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox15 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox16 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox17 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox18 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox19 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox20 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox21 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox22 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox23 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox24 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox25 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox26 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox27 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox28 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox29 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox30 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox31 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox32 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox33 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox34 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox35 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox36 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox37 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox38 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox39 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox40 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox41 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox42 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox43 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox44 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox45 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox46 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox47 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox48 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox49 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox50 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox51 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox52 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox53 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox54 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox55 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox56 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox57 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox58 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox59 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox60 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox61 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox62 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox63 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox64 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox65 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox66 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox67 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox68 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox69 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox70 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox71 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox72 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox73 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox74 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox75 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox76 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox77 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox78 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox79 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox80 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox81 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox82 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox83 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox84 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox85 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox86 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox87 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox88 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox89 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox90 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox91 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox92 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox93 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox94 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox95 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox96 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox97 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox98 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox99 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox100 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox101 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox102 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox103 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox104 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox105 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox106 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox107 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox108 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox109 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox110 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox111 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox112 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox113 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox114 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox115 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox116 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox117 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox118 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox119 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox120 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox121 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox122 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox123 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox124 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox125 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox126 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox127 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox128 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox129 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox130 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox131 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox132 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox133 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox134 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox135 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox136 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox137 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox138 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox139 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox140 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox141 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox142 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox143 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox144 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox145 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox146 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox147 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox148 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox149 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox150 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox151 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox152 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox153 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox154 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox155 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox156 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox157 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox158 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox159 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox160 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox161 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox162 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox163 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox164 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox165 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox166 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox167 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox168 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox169 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox170 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox171 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox172 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox173 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox174 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox175 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox176 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox177 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox178 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox179 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox180 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox181 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox182 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox183 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox184 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox185 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox186 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox187 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox188 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox189 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox190 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox191 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox192 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox193 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox194 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox195 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox196 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox197 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox198 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox199 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox200 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox201 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox202 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox203 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox204 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox205 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox206 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox207 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox208 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox209 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox210 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox211 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox212 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox213 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox214 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox215 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox216 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox217 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox218 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox219 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox220 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox221 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox222 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox223 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox224 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox225 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox226 As System.Windows.Forms.CheckedListBox
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
End Class
