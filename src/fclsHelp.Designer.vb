Option Explicit On 
Option Strict On

Partial Class fclsHelp
	Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

	Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
	Friend WithEvents tabGen As System.Windows.Forms.TabPage
	Friend WithEvents tabPlayInstr As System.Windows.Forms.TabPage
	Friend WithEvents tabWordlessBook As System.Windows.Forms.TabPage
	Friend WithEvents tabAdvert As System.Windows.Forms.TabPage
	Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
	Friend WithEvents btnClose As System.Windows.Forms.Button
	Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not(components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(fclsHelp))
		Me.TabControl1 = New System.Windows.Forms.TabControl
		Me.tabGen = New System.Windows.Forms.TabPage
		Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
		Me.Label1 = New System.Windows.Forms.Label
		Me.tabPlayInstr = New System.Windows.Forms.TabPage
		Me.Label2 = New System.Windows.Forms.Label
		Me.tabWordlessBook = New System.Windows.Forms.TabPage
		Me.Label3 = New System.Windows.Forms.Label
		Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
		Me.tabAdvert = New System.Windows.Forms.TabPage
		Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
		Me.btnClose = New System.Windows.Forms.Button
		Me.Label4 = New System.Windows.Forms.Label
		Me.TabControl1.SuspendLayout()
		Me.tabGen.SuspendLayout()
		Me.tabPlayInstr.SuspendLayout()
		Me.tabWordlessBook.SuspendLayout()
		Me.tabAdvert.SuspendLayout()
		Me.SuspendLayout()
		'
		'TabControl1
		'
		Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.tabGen, Me.tabPlayInstr, Me.tabWordlessBook, Me.tabAdvert})
		Me.TabControl1.Name = "TabControl1"
		Me.TabControl1.SelectedIndex = 0
		Me.TabControl1.Size = New System.Drawing.Size(448, 320)
		Me.TabControl1.TabIndex = 0
		'
		'tabGen
		'
		Me.tabGen.BackColor = System.Drawing.Color.LightCoral
		Me.tabGen.Controls.AddRange(New System.Windows.Forms.Control() {Me.LinkLabel3, Me.Label1})
		Me.tabGen.Location = New System.Drawing.Point(4, 22)
		Me.tabGen.Name = "tabGen"
		Me.tabGen.Size = New System.Drawing.Size(440, 294)
		Me.tabGen.TabIndex = 0
		Me.tabGen.Text = "General"
		'
		'LinkLabel3
		'
		Me.LinkLabel3.BackColor = System.Drawing.Color.Khaki
		Me.LinkLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LinkLabel3.Location = New System.Drawing.Point(24, 232)
		Me.LinkLabel3.Name = "LinkLabel3"
		Me.LinkLabel3.Size = New System.Drawing.Size(416, 48)
		Me.LinkLabel3.TabIndex = 6
		Me.LinkLabel3.TabStop = True
		Me.LinkLabel3.Text = "http://www.tunegames.example/"
		Me.LinkLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(8, 16)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(400, 272)
		Me.Label1.TabIndex = 0
		'
		'tabPlayInstr
		'
		Me.tabPlayInstr.BackColor = System.Drawing.Color.Khaki
		Me.tabPlayInstr.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label2})
		Me.tabPlayInstr.Location = New System.Drawing.Point(4, 22)
		Me.tabPlayInstr.Name = "tabPlayInstr"
		Me.tabPlayInstr.Size = New System.Drawing.Size(440, 294)
		Me.tabPlayInstr.TabIndex = 1
		Me.tabPlayInstr.Text = "How To Play ..."
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.Location = New System.Drawing.Point(8, 16)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(424, 264)
		Me.Label2.TabIndex = 1
		'
		'tabWordlessBook
		'
		Me.tabWordlessBook.BackColor = System.Drawing.Color.Chartreuse
		Me.tabWordlessBook.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label3, Me.LinkLabel2})
		Me.tabWordlessBook.Location = New System.Drawing.Point(4, 22)
		Me.tabWordlessBook.Name = "tabWordlessBook"
		Me.tabWordlessBook.Size = New System.Drawing.Size(440, 294)
		Me.tabWordlessBook.TabIndex = 2
		Me.tabWordlessBook.Text = "Why So Many Colors?"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.Transparent
		Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.Location = New System.Drawing.Point(32, 32)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(376, 160)
		Me.Label3.TabIndex = 1
		Me.Label3.Text = "The colors have a story to tell !  Click on the link below to visit the PrinoRex " & _
		"website and look for the story !!!"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LinkLabel2
		'
		Me.LinkLabel2.BackColor = System.Drawing.Color.Khaki
		Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LinkLabel2.Location = New System.Drawing.Point(24, 232)
		Me.LinkLabel2.Name = "LinkLabel2"
		Me.LinkLabel2.Size = New System.Drawing.Size(416, 48)
		Me.LinkLabel2.TabIndex = 5
		Me.LinkLabel2.TabStop = True
		Me.LinkLabel2.Text = "http://www.tunegames.example/"
		Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'tabAdvert
		'
		Me.tabAdvert.BackColor = System.Drawing.Color.PowderBlue
		Me.tabAdvert.Controls.AddRange(New System.Windows.Forms.Control() {Me.LinkLabel1})
		Me.tabAdvert.Location = New System.Drawing.Point(4, 22)
		Me.tabAdvert.Name = "tabAdvert"
		Me.tabAdvert.Size = New System.Drawing.Size(440, 294)
		Me.tabAdvert.TabIndex = 3
		Me.tabAdvert.Text = "advertisement"
		'
		'LinkLabel1
		'
		Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LinkLabel1.Location = New System.Drawing.Point(8, 64)
		Me.LinkLabel1.Name = "LinkLabel1"
		Me.LinkLabel1.Size = New System.Drawing.Size(424, 112)
		Me.LinkLabel1.TabIndex = 3
		Me.LinkLabel1.TabStop = True
		Me.LinkLabel1.Text = "http://www.advert.example/10001"
		Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'btnClose
		'
		Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btnClose.Location = New System.Drawing.Point(360, 328)
		Me.btnClose.Name = "btnClose"
		Me.btnClose.TabIndex = 2
		Me.btnClose.Text = "Close"
		'
		'Label4
		'
		Me.Label4.Location = New System.Drawing.Point(8, 328)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(144, 23)
		Me.Label4.TabIndex = 3
		Me.Label4.Text = "Copyright 2003  PrinoRex"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'fclsHelp
		'
		Me.AcceptButton = Me.btnClose
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.Color.Thistle
		Me.CancelButton = Me.btnClose
		Me.ClientSize = New System.Drawing.Size(444, 358)
		Me.ControlBox = False
		Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label4, Me.btnClose, Me.TabControl1})
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Name = "fclsHelp"
		Me.ShowInTaskbar = False
		Me.Text = "PrinoRex Simon v3.2"
		Me.TabControl1.ResumeLayout(False)
		Me.tabGen.ResumeLayout(False)
		Me.tabPlayInstr.ResumeLayout(False)
		Me.tabWordlessBook.ResumeLayout(False)
		Me.tabAdvert.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

#End Region

End Class
