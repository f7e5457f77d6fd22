Option Strict Off
Option Explicit On
Partial Class RamChlorInput
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents TB223 As System.Windows.Forms.TextBox
	Friend WithEvents TB231 As System.Windows.Forms.TextBox
	Friend WithEvents TB222 As System.Windows.Forms.TextBox
	Friend WithEvents TB221 As System.Windows.Forms.TextBox
	Friend WithEvents TB213 As System.Windows.Forms.TextBox
	Friend WithEvents TB212 As System.Windows.Forms.TextBox
	Friend WithEvents TB232 As System.Windows.Forms.TextBox
	Friend WithEvents TB211 As System.Windows.Forms.TextBox
	Friend WithEvents TB333 As System.Windows.Forms.TextBox
	Friend WithEvents TB332 As System.Windows.Forms.TextBox
	Friend WithEvents TB233 As System.Windows.Forms.TextBox
	Friend WithEvents TB331 As System.Windows.Forms.TextBox
	Friend WithEvents TB323 As System.Windows.Forms.TextBox
	Friend WithEvents TB322 As System.Windows.Forms.TextBox
	Friend WithEvents TB111 As System.Windows.Forms.TextBox
	Friend WithEvents TB321 As System.Windows.Forms.TextBox
	Friend WithEvents TB313 As System.Windows.Forms.TextBox
	Friend WithEvents TB312 As System.Windows.Forms.TextBox
	Friend WithEvents TB311 As System.Windows.Forms.TextBox
	Friend WithEvents TB112 As System.Windows.Forms.TextBox
	Friend WithEvents TB433 As System.Windows.Forms.TextBox
	Friend WithEvents TB432 As System.Windows.Forms.TextBox
	Friend WithEvents TB431 As System.Windows.Forms.TextBox
	Friend WithEvents TB113 As System.Windows.Forms.TextBox
	Friend WithEvents TB423 As System.Windows.Forms.TextBox
	Friend WithEvents TB422 As System.Windows.Forms.TextBox
	Friend WithEvents TB421 As System.Windows.Forms.TextBox
	Friend WithEvents TB121 As System.Windows.Forms.TextBox
    Friend WithEvents TB413 As System.Windows.Forms.TextBox
    Friend WithEvents TB412 As System.Windows.Forms.TextBox
    Friend WithEvents TB411 As System.Windows.Forms.TextBox
	Friend WithEvents XmlSchemaRamChlorOutput11 As VleachGUI.XMLSchemaRamChlorOutput1
	Friend WithEvents TB122 As System.Windows.Forms.TextBox
	Friend WithEvents Label95 As System.Windows.Forms.Label
	Friend WithEvents Label96 As System.Windows.Forms.Label
	Friend WithEvents Label99 As System.Windows.Forms.Label
	Friend WithEvents TB123 As System.Windows.Forms.TextBox
	Friend WithEvents Label100 As System.Windows.Forms.Label
	Friend WithEvents Label101 As System.Windows.Forms.Label
	Friend WithEvents Label102 As System.Windows.Forms.Label
	Friend WithEvents TB131 As System.Windows.Forms.TextBox
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel29 As System.Windows.Forms.Panel
	Friend WithEvents Label103 As System.Windows.Forms.Label
	Friend WithEvents Label104 As System.Windows.Forms.Label
	Friend WithEvents TB132 As System.Windows.Forms.TextBox
	Friend WithEvents Label105 As System.Windows.Forms.Label
	Friend WithEvents Label106 As System.Windows.Forms.Label
	Friend WithEvents Label107 As System.Windows.Forms.Label
	Friend WithEvents TB133 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
	Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents XmlSchemaRamChlorINIT3 As VleachGUI.XMLSchemaRamChlorINIT
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents XmlSchemaRamChlorINIT1 As VleachGUI.XMLSchemaRamChlorINIT
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
	Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
	Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
	Friend WithEvents Label64 As System.Windows.Forms.Label
	Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
	Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
	Friend WithEvents Panel3 As System.Windows.Forms.Panel
	Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
	Friend WithEvents Label78 As System.Windows.Forms.Label
	Friend WithEvents DataGrid6 As System.Windows.Forms.DataGrid
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents DataGrid5 As System.Windows.Forms.DataGrid
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
	Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
	Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
	Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
	Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
	Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Rotating_Label1 As Rotate_Label_Control.Rotating_Label
    Friend WithEvents Rotating_Label2 As Rotate_Label_Control.Rotating_Label
    Friend WithEvents Rotating_Label3 As Rotate_Label_Control.Rotating_Label
	Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
	Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
	Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
	Friend WithEvents Label25 As System.Windows.Forms.Label
	Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
	Friend WithEvents Label26 As System.Windows.Forms.Label
	Friend WithEvents Label27 As System.Windows.Forms.Label
	Friend WithEvents Label28 As System.Windows.Forms.Label
	Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
	Friend WithEvents Rotating_Label4 As Rotate_Label_Control.Rotating_Label
	Friend WithEvents Rotating_Label5 As Rotate_Label_Control.Rotating_Label
	Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
	Friend WithEvents Label31 As System.Windows.Forms.Label
	Friend WithEvents Label32 As System.Windows.Forms.Label
	Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
	Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents Rotating_Label6 As Rotate_Label_Control.Rotating_Label
	Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label34 As System.Windows.Forms.Label
	Friend WithEvents Label73 As System.Windows.Forms.Label
	Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
	Friend WithEvents Label37 As System.Windows.Forms.Label
	Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Rotating_Label7 As Rotate_Label_Control.Rotating_Label
	Friend WithEvents Rotating_Label8 As Rotate_Label_Control.Rotating_Label
	Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents Rotating_Label9 As Rotate_Label_Control.Rotating_Label
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Rotating_Label10 As Rotate_Label_Control.Rotating_Label
    Friend WithEvents Rotating_Label11 As Rotate_Label_Control.Rotating_Label
	Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
	Friend WithEvents Panel22 As System.Windows.Forms.Panel
	Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents Rotating_Label12 As Rotate_Label_Control.Rotating_Label
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Rotating_Label13 As Rotate_Label_Control.Rotating_Label
	Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
	Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
	Friend WithEvents Label60 As System.Windows.Forms.Label
	Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
	Friend WithEvents Rotating_Label14 As Rotate_Label_Control.Rotating_Label
    Friend WithEvents Rotating_Label15 As Rotate_Label_Control.Rotating_Label
	Friend WithEvents Label66 As System.Windows.Forms.Label
	Friend WithEvents Label61 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.TabControl3 = New System.Windows.Forms.TabControl
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.DataGrid5 = New System.Windows.Forms.DataGrid
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.DataGrid6 = New System.Windows.Forms.DataGrid
        Me.XmlSchemaRamChlorINIT1 = New VleachGUI.XMLSchemaRamChlorINIT
        Me.XmlSchemaRamChlorOutput11 = New VleachGUI.XMLSchemaRamChlorOutput1
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox58 = New System.Windows.Forms.TextBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox72 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox73 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBox74 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBox75 = New System.Windows.Forms.TextBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox76 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBox77 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox78 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.TextBox79 = New System.Windows.Forms.TextBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBox80 = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.TextBox81 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.TextBox82 = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox59 = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.TextBox62 = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.TextBox63 = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.TextBox66 = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.TextBox70 = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.TextBox71 = New System.Windows.Forms.TextBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Rotating_Label1 = New Rotate_Label_Control.Rotating_Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.TB111 = New System.Windows.Forms.TextBox
        Me.TB112 = New System.Windows.Forms.TextBox
        Me.TB113 = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.TB121 = New System.Windows.Forms.TextBox
        Me.TB122 = New System.Windows.Forms.TextBox
        Me.TB123 = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.TB131 = New System.Windows.Forms.TextBox
        Me.TB132 = New System.Windows.Forms.TextBox
        Me.TB133 = New System.Windows.Forms.TextBox
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Rotating_Label2 = New Rotate_Label_Control.Rotating_Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.TB211 = New System.Windows.Forms.TextBox
        Me.TB212 = New System.Windows.Forms.TextBox
        Me.TB213 = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.TB221 = New System.Windows.Forms.TextBox
        Me.TB222 = New System.Windows.Forms.TextBox
        Me.TB223 = New System.Windows.Forms.TextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.TB231 = New System.Windows.Forms.TextBox
        Me.TB232 = New System.Windows.Forms.TextBox
        Me.TB233 = New System.Windows.Forms.TextBox
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Rotating_Label3 = New Rotate_Label_Control.Rotating_Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.TB311 = New System.Windows.Forms.TextBox
        Me.TB312 = New System.Windows.Forms.TextBox
        Me.TB313 = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.TB321 = New System.Windows.Forms.TextBox
        Me.TB322 = New System.Windows.Forms.TextBox
        Me.TB323 = New System.Windows.Forms.TextBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.TB331 = New System.Windows.Forms.TextBox
        Me.TB332 = New System.Windows.Forms.TextBox
        Me.TB333 = New System.Windows.Forms.TextBox
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Rotating_Label4 = New Rotate_Label_Control.Rotating_Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.TB411 = New System.Windows.Forms.TextBox
        Me.TB412 = New System.Windows.Forms.TextBox
        Me.TB413 = New System.Windows.Forms.TextBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.TB421 = New System.Windows.Forms.TextBox
        Me.TB422 = New System.Windows.Forms.TextBox
        Me.TB423 = New System.Windows.Forms.TextBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.TB431 = New System.Windows.Forms.TextBox
        Me.TB432 = New System.Windows.Forms.TextBox
        Me.TB433 = New System.Windows.Forms.TextBox
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.DataGrid5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XmlSchemaRamChlorINIT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XmlSchemaRamChlorOutput11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl2
        '
        Me.TabControl2.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage3, Me.TabPage4, Me.TabPage5, Me.TabPage6})
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(900, 620)
        Me.TabControl2.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel1, Me.Panel2, Me.Panel3, Me.Panel4, Me.Panel5, Me.PictureBox1})
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(892, 594)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Source Zone"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel6, Me.Panel7, Me.Panel8})
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(892, 594)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Transport and Output Grid"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel9, Me.Panel10, Me.Panel11, Me.Panel12})
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(892, 594)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "Decay Rates"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabControl3})
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(892, 594)
        Me.TabPage6.TabIndex = 3
        Me.TabPage6.Text = "Model Output"
        '
        'TabControl3
        '
        Me.TabControl3.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage7, Me.TabPage8})
        Me.TabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(892, 594)
        Me.TabControl3.TabIndex = 0
        '
        'TabPage7
        '
        Me.TabPage7.Controls.AddRange(New System.Windows.Forms.Control() {Me.DataGrid5})
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(884, 568)
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Text = "Risk Output"
        '
        'DataGrid5
        '
        Me.DataGrid5.CaptionText = "Cancer Risk at Z = 0"
        Me.DataGrid5.DataMember = "Output"
        Me.DataGrid5.DataSource = Me.XmlSchemaRamChlorOutput11
        Me.DataGrid5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGrid5.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid5.Name = "DataGrid5"
        Me.DataGrid5.ReadOnly = True
        Me.DataGrid5.Size = New System.Drawing.Size(884, 568)
        Me.DataGrid5.TabIndex = 0
        '
        'TabPage8
        '
        Me.TabPage8.Controls.AddRange(New System.Windows.Forms.Control() {Me.DataGrid6})
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(884, 568)
        Me.TabPage8.TabIndex = 1
        Me.TabPage8.Text = "Output Times"
        '
        'DataGrid6
        '
        Me.DataGrid6.CaptionText = "Output Times (Years)"
        Me.DataGrid6.DataMember = "OutTime"
        Me.DataGrid6.DataSource = Me.XmlSchemaRamChlorOutput11
        Me.DataGrid6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGrid6.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid6.Name = "DataGrid6"
        Me.DataGrid6.ReadOnly = True
        Me.DataGrid6.Size = New System.Drawing.Size(884, 568)
        Me.DataGrid6.TabIndex = 0
        '
        'XmlSchemaRamChlorINIT1
        '
        Me.XmlSchemaRamChlorINIT1.DataSetName = "XMLSchemaRamChlorINIT"
        Me.XmlSchemaRamChlorINIT1.Locale = New System.Globalization.CultureInfo("en-US")
        Me.XmlSchemaRamChlorINIT1.Namespace = "http://tempuri.org/XMLSchemaRamChlorINIT.xsd"
        '
        'XmlSchemaRamChlorOutput11
        '
        Me.XmlSchemaRamChlorOutput11.DataSetName = "XMLSchemaRamChlorOutput1"
        Me.XmlSchemaRamChlorOutput11.Locale = New System.Globalization.CultureInfo("en-US")
        Me.XmlSchemaRamChlorOutput11.Namespace = "http://tempuri.org/XMLSchemaRamChlorOutput1.xsd"
        '
        'Panel1
        '
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label2, Me.Label3, Me.TextBox14, Me.Label4, Me.TextBox15, Me.Label5, Me.TextBox16, Me.Label6, Me.TextBox17})
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(366, 124)
        Me.Panel1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(364, 18)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Component Names"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(6, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(250, 20)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Component 1"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox14
        '
        Me.TextBox14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.Component1"))
        Me.TextBox14.Location = New System.Drawing.Point(260, 24)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(90, 20)
        Me.TextBox14.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(6, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(250, 20)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Component 2"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox15
        '
        Me.TextBox15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.Component2"))
        Me.TextBox15.Location = New System.Drawing.Point(260, 48)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(90, 20)
        Me.TextBox15.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(6, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(250, 20)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Component 3"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox16
        '
        Me.TextBox16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.Component3"))
        Me.TextBox16.Location = New System.Drawing.Point(260, 72)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(90, 20)
        Me.TextBox16.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(6, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(250, 20)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Component 4"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox17
        '
        Me.TextBox17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.Component4"))
        Me.TextBox17.Location = New System.Drawing.Point(260, 96)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(90, 20)
        Me.TextBox17.TabIndex = 10
        '
        'Panel2
        '
        Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label7, Me.Label8, Me.TextBox50, Me.Label9, Me.TextBox51, Me.Label10, Me.TextBox52, Me.Label11, Me.TextBox57, Me.Label12, Me.TextBox53, Me.Label13, Me.TextBox54, Me.Label14, Me.TextBox55, Me.Label15, Me.TextBox56, Me.Label16, Me.TextBox58})
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(8, 140)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(366, 244)
        Me.Panel2.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(364, 18)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Source Zone Parameters"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(6, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(250, 20)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Initial source concentration, czero (g/L)"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox50
        '
        Me.TextBox50.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.czero"))
        Me.TextBox50.Location = New System.Drawing.Point(260, 24)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(90, 20)
        Me.TextBox50.TabIndex = 14
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(6, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(250, 20)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Initial source mass, tzeromass (kg)"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox51
        '
        Me.TextBox51.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.tzeromass"))
        Me.TextBox51.Location = New System.Drawing.Point(260, 48)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(90, 20)
        Me.TextBox51.TabIndex = 16
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(6, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(250, 20)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "Source mass/concentration exponent, gamma"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox52
        '
        Me.TextBox52.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.gamma"))
        Me.TextBox52.Location = New System.Drawing.Point(260, 72)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(90, 20)
        Me.TextBox52.TabIndex = 18
        Me.TextBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(6, 96)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(250, 20)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Fraction of source removed, xremove (0 to 1)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox57
        '
        Me.TextBox57.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.xremove"))
        Me.TextBox57.Location = New System.Drawing.Point(260, 96)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(90, 20)
        Me.TextBox57.TabIndex = 20
        Me.TextBox57.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(6, 120)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(250, 20)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Remediation start time, T1 (yr)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox53
        '
        Me.TextBox53.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.t1"))
        Me.TextBox53.Location = New System.Drawing.Point(260, 120)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(90, 20)
        Me.TextBox53.TabIndex = 22
        Me.TextBox53.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(6, 144)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(250, 20)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "Remediation end time, T2 (yr)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox54
        '
        Me.TextBox54.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.t2"))
        Me.TextBox54.Location = New System.Drawing.Point(260, 144)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(90, 20)
        Me.TextBox54.TabIndex = 24
        Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(6, 168)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(250, 20)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "Source decay rate, rates (1/yr)"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox55
        '
        Me.TextBox55.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.rates"))
        Me.TextBox55.Location = New System.Drawing.Point(260, 168)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(90, 20)
        Me.TextBox55.TabIndex = 26
        Me.TextBox55.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(6, 192)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(250, 20)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "Source width, ysource (m)"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox56
        '
        Me.TextBox56.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.ysource"))
        Me.TextBox56.Location = New System.Drawing.Point(260, 192)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(90, 20)
        Me.TextBox56.TabIndex = 28
        Me.TextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(6, 216)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(250, 20)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "Source depth, zsource (m)"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox58
        '
        Me.TextBox58.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.zsource"))
        Me.TextBox58.Location = New System.Drawing.Point(260, 216)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(90, 20)
        Me.TextBox58.TabIndex = 30
        Me.TextBox58.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel3
        '
        Me.Panel3.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label17, Me.Label18, Me.TextBox72, Me.Label19, Me.TextBox73, Me.Label20, Me.TextBox74, Me.Label21, Me.TextBox75})
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(384, 8)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(366, 124)
        Me.Panel3.TabIndex = 31
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(364, 18)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Oral Cancer Slope Factors (per mg/kg/day)"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(6, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(250, 20)
        Me.Label18.TabIndex = 33
        Me.Label18.Text = "Component 1, slopef(1)"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox72
        '
        Me.TextBox72.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.slopef1"))
        Me.TextBox72.Location = New System.Drawing.Point(260, 24)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(90, 20)
        Me.TextBox72.TabIndex = 34
        Me.TextBox72.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(6, 48)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(250, 20)
        Me.Label19.TabIndex = 35
        Me.Label19.Text = "Component 2, slopef(2)"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox73
        '
        Me.TextBox73.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.slopef2"))
        Me.TextBox73.Location = New System.Drawing.Point(260, 48)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(90, 20)
        Me.TextBox73.TabIndex = 36
        Me.TextBox73.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(6, 72)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(250, 20)
        Me.Label20.TabIndex = 37
        Me.Label20.Text = "Component 3, slopef(3)"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox74
        '
        Me.TextBox74.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.slopef3"))
        Me.TextBox74.Location = New System.Drawing.Point(260, 72)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(90, 20)
        Me.TextBox74.TabIndex = 38
        Me.TextBox74.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(6, 96)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(250, 20)
        Me.Label21.TabIndex = 39
        Me.Label21.Text = "Component 4, slopef(4)"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox75
        '
        Me.TextBox75.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.slopef4"))
        Me.TextBox75.Location = New System.Drawing.Point(260, 96)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(90, 20)
        Me.TextBox75.TabIndex = 40
        Me.TextBox75.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel4
        '
        Me.Panel4.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label22, Me.Label23, Me.TextBox76, Me.Label24, Me.TextBox77, Me.Label25, Me.TextBox78, Me.Label26, Me.TextBox79})
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(384, 140)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(366, 124)
        Me.Panel4.TabIndex = 41
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(364, 18)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "Inhalation Cancer Slope Factors (per mg/kg/day)"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(6, 24)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(250, 20)
        Me.Label23.TabIndex = 43
        Me.Label23.Text = "Component 1, slopef(1)"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox76
        '
        Me.TextBox76.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.slopef11"))
        Me.TextBox76.Location = New System.Drawing.Point(260, 24)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(90, 20)
        Me.TextBox76.TabIndex = 44
        Me.TextBox76.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(6, 48)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(250, 20)
        Me.Label24.TabIndex = 45
        Me.Label24.Text = "Component 2, slopef(2)"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox77
        '
        Me.TextBox77.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.slopef21"))
        Me.TextBox77.Location = New System.Drawing.Point(260, 48)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(90, 20)
        Me.TextBox77.TabIndex = 46
        Me.TextBox77.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(6, 72)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(250, 20)
        Me.Label25.TabIndex = 47
        Me.Label25.Text = "Component 3, slopef(3)"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox78
        '
        Me.TextBox78.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.slopef31"))
        Me.TextBox78.Location = New System.Drawing.Point(260, 72)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(90, 20)
        Me.TextBox78.TabIndex = 48
        Me.TextBox78.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(6, 96)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(250, 20)
        Me.Label26.TabIndex = 49
        Me.Label26.Text = "Component 4, slopef(4)"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox79
        '
        Me.TextBox79.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.slopef41"))
        Me.TextBox79.Location = New System.Drawing.Point(260, 96)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(90, 20)
        Me.TextBox79.TabIndex = 50
        Me.TextBox79.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel5
        '
        Me.Panel5.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label27, Me.Label28, Me.TextBox80, Me.Label29, Me.TextBox81, Me.Label30, Me.TextBox82})
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Location = New System.Drawing.Point(384, 272)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(366, 100)
        Me.Panel5.TabIndex = 51
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(364, 18)
        Me.Label27.TabIndex = 52
        Me.Label27.Text = "Yield Coefficients for Chain Reactions"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(6, 24)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(250, 20)
        Me.Label28.TabIndex = 53
        Me.Label28.Text = "Component 2 from Component 1, yield21"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox80
        '
        Me.TextBox80.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.yield21"))
        Me.TextBox80.Location = New System.Drawing.Point(260, 24)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(90, 20)
        Me.TextBox80.TabIndex = 54
        Me.TextBox80.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(6, 48)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(250, 20)
        Me.Label29.TabIndex = 55
        Me.Label29.Text = "Component 3 from Component 2, yield32"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox81
        '
        Me.TextBox81.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.yield32"))
        Me.TextBox81.Location = New System.Drawing.Point(260, 48)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(90, 20)
        Me.TextBox81.TabIndex = 56
        Me.TextBox81.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(6, 72)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(250, 20)
        Me.Label30.TabIndex = 57
        Me.Label30.Text = "Component 4 from Component 3, yield43"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox82
        '
        Me.TextBox82.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.yield43"))
        Me.TextBox82.Location = New System.Drawing.Point(260, 72)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(90, 20)
        Me.TextBox82.TabIndex = 58
        Me.TextBox82.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(384, 380)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label31, Me.Label32, Me.TextBox59, Me.Label33, Me.TextBox60, Me.Label34, Me.TextBox61, Me.Label35, Me.TextBox62, Me.Label36, Me.TextBox63, Me.Label37, Me.TextBox64, Me.Label38, Me.TextBox65, Me.Label39, Me.TextBox66, Me.Label40, Me.TextBox67})
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Location = New System.Drawing.Point(8, 8)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(366, 244)
        Me.Panel6.TabIndex = 59
        '
        'Label31
        '
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(364, 18)
        Me.Label31.TabIndex = 60
        Me.Label31.Text = "Transport and Streamtube Velocity Parameters"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(6, 24)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(250, 20)
        Me.Label32.TabIndex = 61
        Me.Label32.Text = "Darcy velocity, vd (m/yr)"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox59
        '
        Me.TextBox59.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.vd"))
        Me.TextBox59.Location = New System.Drawing.Point(260, 24)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(90, 20)
        Me.TextBox59.TabIndex = 62
        Me.TextBox59.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(6, 48)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(250, 20)
        Me.Label33.TabIndex = 63
        Me.Label33.Text = "Porosity"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox60
        '
        Me.TextBox60.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.porosity"))
        Me.TextBox60.Location = New System.Drawing.Point(260, 48)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(90, 20)
        Me.TextBox60.TabIndex = 64
        Me.TextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(6, 72)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(250, 20)
        Me.Label34.TabIndex = 65
        Me.Label34.Text = "Retardation factor, retard"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox61
        '
        Me.TextBox61.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.retard"))
        Me.TextBox61.Location = New System.Drawing.Point(260, 72)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(90, 20)
        Me.TextBox61.TabIndex = 66
        Me.TextBox61.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(6, 96)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(250, 20)
        Me.Label35.TabIndex = 67
        Me.Label35.Text = "Velocity standard deviation, sigmav"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox62
        '
        Me.TextBox62.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.sigmav"))
        Me.TextBox62.Location = New System.Drawing.Point(260, 96)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(90, 20)
        Me.TextBox62.TabIndex = 68
        Me.TextBox62.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(6, 120)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(250, 20)
        Me.Label36.TabIndex = 69
        Me.Label36.Text = "Minimum velocity, vmin (m/yr)"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox63
        '
        Me.TextBox63.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.vmin"))
        Me.TextBox63.Location = New System.Drawing.Point(260, 120)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(90, 20)
        Me.TextBox63.TabIndex = 70
        Me.TextBox63.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(6, 144)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(250, 20)
        Me.Label37.TabIndex = 71
        Me.Label37.Text = "Maximum velocity, vmax (m/yr)"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox64
        '
        Me.TextBox64.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.vmax"))
        Me.TextBox64.Location = New System.Drawing.Point(260, 144)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(90, 20)
        Me.TextBox64.TabIndex = 72
        Me.TextBox64.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(6, 168)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(250, 20)
        Me.Label38.TabIndex = 73
        Me.Label38.Text = "Number of streamtubes, ntubes"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox65
        '
        Me.TextBox65.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.ntubes"))
        Me.TextBox65.Location = New System.Drawing.Point(260, 168)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(90, 20)
        Me.TextBox65.TabIndex = 74
        Me.TextBox65.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(6, 192)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(250, 20)
        Me.Label39.TabIndex = 75
        Me.Label39.Text = "Transverse dispersivity, alphay (m)"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox66
        '
        Me.TextBox66.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.alphay"))
        Me.TextBox66.Location = New System.Drawing.Point(260, 192)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(90, 20)
        Me.TextBox66.TabIndex = 76
        Me.TextBox66.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(6, 216)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(250, 20)
        Me.Label40.TabIndex = 77
        Me.Label40.Text = "Vertical dispersivity, alphaz (m)"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox67
        '
        Me.TextBox67.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.alphaz"))
        Me.TextBox67.Location = New System.Drawing.Point(260, 216)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(90, 20)
        Me.TextBox67.TabIndex = 78
        Me.TextBox67.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel7
        '
        Me.Panel7.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label41, Me.Label42, Me.TextBox68, Me.Label43, Me.TextBox69, Me.Label44, Me.TextBox70, Me.Label45, Me.TextBox71})
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Location = New System.Drawing.Point(8, 260)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(366, 124)
        Me.Panel7.TabIndex = 79
        '
        'Label41
        '
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(364, 18)
        Me.Label41.TabIndex = 80
        Me.Label41.Text = "Plume Remediation Zones and Periods"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(6, 24)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(250, 20)
        Me.Label42.TabIndex = 81
        Me.Label42.Text = "Distance to end of zone 1, X1 (m)"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox68
        '
        Me.TextBox68.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.distZoneX1"))
        Me.TextBox68.Location = New System.Drawing.Point(260, 24)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(90, 20)
        Me.TextBox68.TabIndex = 82
        Me.TextBox68.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(6, 48)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(250, 20)
        Me.Label43.TabIndex = 83
        Me.Label43.Text = "Distance to end of zone 2, X2 (m)"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox69
        '
        Me.TextBox69.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.distZoneX2"))
        Me.TextBox69.Location = New System.Drawing.Point(260, 48)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(90, 20)
        Me.TextBox69.TabIndex = 84
        Me.TextBox69.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(6, 72)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(250, 20)
        Me.Label44.TabIndex = 85
        Me.Label44.Text = "End of time period 1, tplume1 (yr)"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox70
        '
        Me.TextBox70.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.tPlume1"))
        Me.TextBox70.Location = New System.Drawing.Point(260, 72)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(90, 20)
        Me.TextBox70.TabIndex = 86
        Me.TextBox70.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(6, 96)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(250, 20)
        Me.Label45.TabIndex = 87
        Me.Label45.Text = "End of time period 2, tplume2 (yr)"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox71
        '
        Me.TextBox71.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "RamChlor.tPlume2"))
        Me.TextBox71.Location = New System.Drawing.Point(260, 96)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(90, 20)
        Me.TextBox71.TabIndex = 88
        Me.TextBox71.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel8
        '
        Me.Panel8.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label46, Me.Label47, Me.TextBox2, Me.Label48, Me.TextBox3, Me.Label49, Me.TextBox4, Me.Label50, Me.TextBox7, Me.Label51, Me.TextBox8, Me.Label52, Me.TextBox9, Me.Label53, Me.TextBox10, Me.Label54, Me.TextBox11, Me.Label55, Me.TextBox12, Me.Label56, Me.TextBox13, Me.Label57, Me.TextBox5, Me.Label58, Me.TextBox6})
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Location = New System.Drawing.Point(384, 8)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(366, 316)
        Me.Panel8.TabIndex = 89
        '
        'Label46
        '
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(364, 18)
        Me.Label46.TabIndex = 90
        Me.Label46.Text = "Output Grid and Times"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(6, 24)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(250, 20)
        Me.Label47.TabIndex = 91
        Me.Label47.Text = "Number of x locations, nx"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "Conc.nx"))
        Me.TextBox2.Location = New System.Drawing.Point(260, 24)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(90, 20)
        Me.TextBox2.TabIndex = 92
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(6, 48)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(250, 20)
        Me.Label48.TabIndex = 93
        Me.Label48.Text = "x minimum, xmin (m)"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "Conc.xMin"))
        Me.TextBox3.Location = New System.Drawing.Point(260, 48)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(90, 20)
        Me.TextBox3.TabIndex = 94
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(6, 72)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(250, 20)
        Me.Label49.TabIndex = 95
        Me.Label49.Text = "x maximum, xmax (m)"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "Conc.xMax"))
        Me.TextBox4.Location = New System.Drawing.Point(260, 72)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(90, 20)
        Me.TextBox4.TabIndex = 96
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(6, 96)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(250, 20)
        Me.Label50.TabIndex = 97
        Me.Label50.Text = "Number of y locations, ny"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "Conc.ny"))
        Me.TextBox7.Location = New System.Drawing.Point(260, 96)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(90, 20)
        Me.TextBox7.TabIndex = 98
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(6, 120)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(250, 20)
        Me.Label51.TabIndex = 99
        Me.Label51.Text = "y minimum, ymin (m)"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "Conc.yMin"))
        Me.TextBox8.Location = New System.Drawing.Point(260, 120)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(90, 20)
        Me.TextBox8.TabIndex = 100
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(6, 144)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(250, 20)
        Me.Label52.TabIndex = 101
        Me.Label52.Text = "y maximum, ymax (m)"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox9
        '
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "Conc.yMax"))
        Me.TextBox9.Location = New System.Drawing.Point(260, 144)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(90, 20)
        Me.TextBox9.TabIndex = 102
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(6, 168)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(250, 20)
        Me.Label53.TabIndex = 103
        Me.Label53.Text = "Number of z locations, nz"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox10
        '
        Me.TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "Conc.nz"))
        Me.TextBox10.Location = New System.Drawing.Point(260, 168)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(90, 20)
        Me.TextBox10.TabIndex = 104
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(6, 192)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(250, 20)
        Me.Label54.TabIndex = 105
        Me.Label54.Text = "z minimum, zmin (m)"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox11
        '
        Me.TextBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "Conc.zMin"))
        Me.TextBox11.Location = New System.Drawing.Point(260, 192)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(90, 20)
        Me.TextBox11.TabIndex = 106
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(6, 216)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(250, 20)
        Me.Label55.TabIndex = 107
        Me.Label55.Text = "z maximum, zmax (m)"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox12
        '
        Me.TextBox12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "Conc.zMax"))
        Me.TextBox12.Location = New System.Drawing.Point(260, 216)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(90, 20)
        Me.TextBox12.TabIndex = 108
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(6, 240)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(250, 20)
        Me.Label56.TabIndex = 109
        Me.Label56.Text = "Number of times, nt"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox13
        '
        Me.TextBox13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "Conc.nt"))
        Me.TextBox13.Location = New System.Drawing.Point(260, 240)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(90, 20)
        Me.TextBox13.TabIndex = 110
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(6, 264)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(250, 20)
        Me.Label57.TabIndex = 111
        Me.Label57.Text = "First time, tmin (yr)"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "Conc.tMin"))
        Me.TextBox5.Location = New System.Drawing.Point(260, 264)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(90, 20)
        Me.TextBox5.TabIndex = 112
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(6, 288)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(250, 20)
        Me.Label58.TabIndex = 113
        Me.Label58.Text = "Last time, tmax (yr)"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "Conc.tMax"))
        Me.TextBox6.Location = New System.Drawing.Point(260, 288)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(90, 20)
        Me.TextBox6.TabIndex = 114
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel9
        '
        Me.Panel9.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label59, Me.Label60, Me.Rotating_Label1, Me.Label61, Me.Label62, Me.Label63, Me.Label64, Me.TB111, Me.TB112, Me.TB113, Me.Label65, Me.TB121, Me.TB122, Me.TB123, Me.Label66, Me.TB131, Me.TB132, Me.TB133})
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Location = New System.Drawing.Point(8, 8)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(368, 152)
        Me.Panel9.TabIndex = 115
        '
        'Label59
        '
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label59.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(366, 18)
        Me.Label59.TabIndex = 116
        Me.Label59.Text = "Component 1 Decay Rate Constants (1/yr)"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(96, 24)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(264, 18)
        Me.Label60.TabIndex = 117
        Me.Label60.Text = "Time Period"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rotating_Label1
        '
        Me.Rotating_Label1.Location = New System.Drawing.Point(6, 60)
        Me.Rotating_Label1.Name = "Rotating_Label1"
        Me.Rotating_Label1.Size = New System.Drawing.Size(20, 84)
        Me.Rotating_Label1.TabIndex = 118
        Me.Rotating_Label1.Text = "Zone"
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(96, 42)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(84, 18)
        Me.Label61.TabIndex = 119
        Me.Label61.Text = "Period 1"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(184, 42)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(84, 18)
        Me.Label62.TabIndex = 120
        Me.Label62.Text = "Period 2"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(272, 42)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(84, 18)
        Me.Label63.TabIndex = 121
        Me.Label63.Text = "Period 3"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(30, 60)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(60, 20)
        Me.Label64.TabIndex = 122
        Me.Label64.Text = "Zone 1"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB111
        '
        Me.TB111.Location = New System.Drawing.Point(96, 60)
        Me.TB111.Name = "TB111"
        Me.TB111.Size = New System.Drawing.Size(84, 20)
        Me.TB111.TabIndex = 123
        Me.TB111.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB112
        '
        Me.TB112.Location = New System.Drawing.Point(184, 60)
        Me.TB112.Name = "TB112"
        Me.TB112.Size = New System.Drawing.Size(84, 20)
        Me.TB112.TabIndex = 124
        Me.TB112.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB113
        '
        Me.TB113.Location = New System.Drawing.Point(272, 60)
        Me.TB113.Name = "TB113"
        Me.TB113.Size = New System.Drawing.Size(84, 20)
        Me.TB113.TabIndex = 125
        Me.TB113.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(30, 88)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(60, 20)
        Me.Label65.TabIndex = 126
        Me.Label65.Text = "Zone 2"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB121
        '
        Me.TB121.Location = New System.Drawing.Point(96, 88)
        Me.TB121.Name = "TB121"
        Me.TB121.Size = New System.Drawing.Size(84, 20)
        Me.TB121.TabIndex = 127
        Me.TB121.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB122
        '
        Me.TB122.Location = New System.Drawing.Point(184, 88)
        Me.TB122.Name = "TB122"
        Me.TB122.Size = New System.Drawing.Size(84, 20)
        Me.TB122.TabIndex = 128
        Me.TB122.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB123
        '
        Me.TB123.Location = New System.Drawing.Point(272, 88)
        Me.TB123.Name = "TB123"
        Me.TB123.Size = New System.Drawing.Size(84, 20)
        Me.TB123.TabIndex = 129
        Me.TB123.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(30, 116)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(60, 20)
        Me.Label66.TabIndex = 130
        Me.Label66.Text = "Zone 3"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB131
        '
        Me.TB131.Location = New System.Drawing.Point(96, 116)
        Me.TB131.Name = "TB131"
        Me.TB131.Size = New System.Drawing.Size(84, 20)
        Me.TB131.TabIndex = 131
        Me.TB131.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB132
        '
        Me.TB132.Location = New System.Drawing.Point(184, 116)
        Me.TB132.Name = "TB132"
        Me.TB132.Size = New System.Drawing.Size(84, 20)
        Me.TB132.TabIndex = 132
        Me.TB132.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB133
        '
        Me.TB133.Location = New System.Drawing.Point(272, 116)
        Me.TB133.Name = "TB133"
        Me.TB133.Size = New System.Drawing.Size(84, 20)
        Me.TB133.TabIndex = 133
        Me.TB133.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel10
        '
        Me.Panel10.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label67, Me.Label68, Me.Rotating_Label2, Me.Label69, Me.Label70, Me.Label71, Me.Label72, Me.TB211, Me.TB212, Me.TB213, Me.Label73, Me.TB221, Me.TB222, Me.TB223, Me.Label74, Me.TB231, Me.TB232, Me.TB233})
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Location = New System.Drawing.Point(384, 8)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(368, 152)
        Me.Panel10.TabIndex = 134
        '
        'Label67
        '
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label67.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(366, 18)
        Me.Label67.TabIndex = 135
        Me.Label67.Text = "Component 2 Decay Rate Constants (1/yr)"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(96, 24)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(264, 18)
        Me.Label68.TabIndex = 136
        Me.Label68.Text = "Time Period"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rotating_Label2
        '
        Me.Rotating_Label2.Location = New System.Drawing.Point(6, 60)
        Me.Rotating_Label2.Name = "Rotating_Label2"
        Me.Rotating_Label2.Size = New System.Drawing.Size(20, 84)
        Me.Rotating_Label2.TabIndex = 137
        Me.Rotating_Label2.Text = "Zone"
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(96, 42)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(84, 18)
        Me.Label69.TabIndex = 138
        Me.Label69.Text = "Period 1"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(184, 42)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(84, 18)
        Me.Label70.TabIndex = 139
        Me.Label70.Text = "Period 2"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(272, 42)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(84, 18)
        Me.Label71.TabIndex = 140
        Me.Label71.Text = "Period 3"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(30, 60)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(60, 20)
        Me.Label72.TabIndex = 141
        Me.Label72.Text = "Zone 1"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB211
        '
        Me.TB211.Location = New System.Drawing.Point(96, 60)
        Me.TB211.Name = "TB211"
        Me.TB211.Size = New System.Drawing.Size(84, 20)
        Me.TB211.TabIndex = 142
        Me.TB211.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB212
        '
        Me.TB212.Location = New System.Drawing.Point(184, 60)
        Me.TB212.Name = "TB212"
        Me.TB212.Size = New System.Drawing.Size(84, 20)
        Me.TB212.TabIndex = 143
        Me.TB212.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB213
        '
        Me.TB213.Location = New System.Drawing.Point(272, 60)
        Me.TB213.Name = "TB213"
        Me.TB213.Size = New System.Drawing.Size(84, 20)
        Me.TB213.TabIndex = 144
        Me.TB213.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(30, 88)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(60, 20)
        Me.Label73.TabIndex = 145
        Me.Label73.Text = "Zone 2"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB221
        '
        Me.TB221.Location = New System.Drawing.Point(96, 88)
        Me.TB221.Name = "TB221"
        Me.TB221.Size = New System.Drawing.Size(84, 20)
        Me.TB221.TabIndex = 146
        Me.TB221.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB222
        '
        Me.TB222.Location = New System.Drawing.Point(184, 88)
        Me.TB222.Name = "TB222"
        Me.TB222.Size = New System.Drawing.Size(84, 20)
        Me.TB222.TabIndex = 147
        Me.TB222.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB223
        '
        Me.TB223.Location = New System.Drawing.Point(272, 88)
        Me.TB223.Name = "TB223"
        Me.TB223.Size = New System.Drawing.Size(84, 20)
        Me.TB223.TabIndex = 148
        Me.TB223.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(30, 116)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(60, 20)
        Me.Label74.TabIndex = 149
        Me.Label74.Text = "Zone 3"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB231
        '
        Me.TB231.Location = New System.Drawing.Point(96, 116)
        Me.TB231.Name = "TB231"
        Me.TB231.Size = New System.Drawing.Size(84, 20)
        Me.TB231.TabIndex = 150
        Me.TB231.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB232
        '
        Me.TB232.Location = New System.Drawing.Point(184, 116)
        Me.TB232.Name = "TB232"
        Me.TB232.Size = New System.Drawing.Size(84, 20)
        Me.TB232.TabIndex = 151
        Me.TB232.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB233
        '
        Me.TB233.Location = New System.Drawing.Point(272, 116)
        Me.TB233.Name = "TB233"
        Me.TB233.Size = New System.Drawing.Size(84, 20)
        Me.TB233.TabIndex = 152
        Me.TB233.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel11
        '
        Me.Panel11.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label75, Me.Label76, Me.Rotating_Label3, Me.Label77, Me.Label78, Me.Label79, Me.Label80, Me.TB311, Me.TB312, Me.TB313, Me.Label81, Me.TB321, Me.TB322, Me.TB323, Me.Label82, Me.TB331, Me.TB332, Me.TB333})
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Location = New System.Drawing.Point(8, 168)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(368, 152)
        Me.Panel11.TabIndex = 153
        '
        'Label75
        '
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label75.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(366, 18)
        Me.Label75.TabIndex = 154
        Me.Label75.Text = "Component 3 Decay Rate Constants (1/yr)"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(96, 24)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(264, 18)
        Me.Label76.TabIndex = 155
        Me.Label76.Text = "Time Period"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rotating_Label3
        '
        Me.Rotating_Label3.Location = New System.Drawing.Point(6, 60)
        Me.Rotating_Label3.Name = "Rotating_Label3"
        Me.Rotating_Label3.Size = New System.Drawing.Size(20, 84)
        Me.Rotating_Label3.TabIndex = 156
        Me.Rotating_Label3.Text = "Zone"
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(96, 42)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(84, 18)
        Me.Label77.TabIndex = 157
        Me.Label77.Text = "Period 1"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(184, 42)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(84, 18)
        Me.Label78.TabIndex = 158
        Me.Label78.Text = "Period 2"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(272, 42)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(84, 18)
        Me.Label79.TabIndex = 159
        Me.Label79.Text = "Period 3"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(30, 60)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(60, 20)
        Me.Label80.TabIndex = 160
        Me.Label80.Text = "Zone 1"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB311
        '
        Me.TB311.Location = New System.Drawing.Point(96, 60)
        Me.TB311.Name = "TB311"
        Me.TB311.Size = New System.Drawing.Size(84, 20)
        Me.TB311.TabIndex = 161
        Me.TB311.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB312
        '
        Me.TB312.Location = New System.Drawing.Point(184, 60)
        Me.TB312.Name = "TB312"
        Me.TB312.Size = New System.Drawing.Size(84, 20)
        Me.TB312.TabIndex = 162
        Me.TB312.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB313
        '
        Me.TB313.Location = New System.Drawing.Point(272, 60)
        Me.TB313.Name = "TB313"
        Me.TB313.Size = New System.Drawing.Size(84, 20)
        Me.TB313.TabIndex = 163
        Me.TB313.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(30, 88)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(60, 20)
        Me.Label81.TabIndex = 164
        Me.Label81.Text = "Zone 2"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB321
        '
        Me.TB321.Location = New System.Drawing.Point(96, 88)
        Me.TB321.Name = "TB321"
        Me.TB321.Size = New System.Drawing.Size(84, 20)
        Me.TB321.TabIndex = 165
        Me.TB321.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB322
        '
        Me.TB322.Location = New System.Drawing.Point(184, 88)
        Me.TB322.Name = "TB322"
        Me.TB322.Size = New System.Drawing.Size(84, 20)
        Me.TB322.TabIndex = 166
        Me.TB322.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB323
        '
        Me.TB323.Location = New System.Drawing.Point(272, 88)
        Me.TB323.Name = "TB323"
        Me.TB323.Size = New System.Drawing.Size(84, 20)
        Me.TB323.TabIndex = 167
        Me.TB323.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(30, 116)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(60, 20)
        Me.Label82.TabIndex = 168
        Me.Label82.Text = "Zone 3"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB331
        '
        Me.TB331.Location = New System.Drawing.Point(96, 116)
        Me.TB331.Name = "TB331"
        Me.TB331.Size = New System.Drawing.Size(84, 20)
        Me.TB331.TabIndex = 169
        Me.TB331.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB332
        '
        Me.TB332.Location = New System.Drawing.Point(184, 116)
        Me.TB332.Name = "TB332"
        Me.TB332.Size = New System.Drawing.Size(84, 20)
        Me.TB332.TabIndex = 170
        Me.TB332.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB333
        '
        Me.TB333.Location = New System.Drawing.Point(272, 116)
        Me.TB333.Name = "TB333"
        Me.TB333.Size = New System.Drawing.Size(84, 20)
        Me.TB333.TabIndex = 171
        Me.TB333.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel12
        '
        Me.Panel12.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label83, Me.Label84, Me.Rotating_Label4, Me.Label85, Me.Label86, Me.Label87, Me.Label88, Me.TB411, Me.TB412, Me.TB413, Me.Label89, Me.TB421, Me.TB422, Me.TB423, Me.Label90, Me.TB431, Me.TB432, Me.TB433})
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Location = New System.Drawing.Point(384, 168)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(368, 152)
        Me.Panel12.TabIndex = 172
        '
        'Label83
        '
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label83.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(366, 18)
        Me.Label83.TabIndex = 173
        Me.Label83.Text = "Component 4 Decay Rate Constants (1/yr)"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(96, 24)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(264, 18)
        Me.Label84.TabIndex = 174
        Me.Label84.Text = "Time Period"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rotating_Label4
        '
        Me.Rotating_Label4.Location = New System.Drawing.Point(6, 60)
        Me.Rotating_Label4.Name = "Rotating_Label4"
        Me.Rotating_Label4.Size = New System.Drawing.Size(20, 84)
        Me.Rotating_Label4.TabIndex = 175
        Me.Rotating_Label4.Text = "Zone"
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(96, 42)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(84, 18)
        Me.Label85.TabIndex = 176
        Me.Label85.Text = "Period 1"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(184, 42)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(84, 18)
        Me.Label86.TabIndex = 177
        Me.Label86.Text = "Period 2"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(272, 42)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(84, 18)
        Me.Label87.TabIndex = 178
        Me.Label87.Text = "Period 3"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(30, 60)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(60, 20)
        Me.Label88.TabIndex = 179
        Me.Label88.Text = "Zone 1"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB411
        '
        Me.TB411.Location = New System.Drawing.Point(96, 60)
        Me.TB411.Name = "TB411"
        Me.TB411.Size = New System.Drawing.Size(84, 20)
        Me.TB411.TabIndex = 180
        Me.TB411.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB412
        '
        Me.TB412.Location = New System.Drawing.Point(184, 60)
        Me.TB412.Name = "TB412"
        Me.TB412.Size = New System.Drawing.Size(84, 20)
        Me.TB412.TabIndex = 181
        Me.TB412.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB413
        '
        Me.TB413.Location = New System.Drawing.Point(272, 60)
        Me.TB413.Name = "TB413"
        Me.TB413.Size = New System.Drawing.Size(84, 20)
        Me.TB413.TabIndex = 182
        Me.TB413.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(30, 88)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(60, 20)
        Me.Label89.TabIndex = 183
        Me.Label89.Text = "Zone 2"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB421
        '
        Me.TB421.Location = New System.Drawing.Point(96, 88)
        Me.TB421.Name = "TB421"
        Me.TB421.Size = New System.Drawing.Size(84, 20)
        Me.TB421.TabIndex = 184
        Me.TB421.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB422
        '
        Me.TB422.Location = New System.Drawing.Point(184, 88)
        Me.TB422.Name = "TB422"
        Me.TB422.Size = New System.Drawing.Size(84, 20)
        Me.TB422.TabIndex = 185
        Me.TB422.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB423
        '
        Me.TB423.Location = New System.Drawing.Point(272, 88)
        Me.TB423.Name = "TB423"
        Me.TB423.Size = New System.Drawing.Size(84, 20)
        Me.TB423.TabIndex = 186
        Me.TB423.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(30, 116)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(60, 20)
        Me.Label90.TabIndex = 187
        Me.Label90.Text = "Zone 3"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB431
        '
        Me.TB431.Location = New System.Drawing.Point(96, 116)
        Me.TB431.Name = "TB431"
        Me.TB431.Size = New System.Drawing.Size(84, 20)
        Me.TB431.TabIndex = 188
        Me.TB431.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB432
        '
        Me.TB432.Location = New System.Drawing.Point(184, 116)
        Me.TB432.Name = "TB432"
        Me.TB432.Size = New System.Drawing.Size(84, 20)
        Me.TB432.TabIndex = 189
        Me.TB432.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB433
        '
        Me.TB433.Location = New System.Drawing.Point(272, 116)
        Me.TB433.Name = "TB433"
        Me.TB433.Size = New System.Drawing.Size(84, 20)
        Me.TB433.TabIndex = 190
        Me.TB433.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RamChlorInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(900, 620)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabControl2})
        Me.Name = "RamChlorInput"
        Me.Text = "REMChlor Model Parameters"
        Me.Panel12.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        CType(Me.DataGrid5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XmlSchemaRamChlorINIT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XmlSchemaRamChlorOutput11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
