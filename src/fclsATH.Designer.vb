<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fclsATH
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(fclsATH))
        Me.athName01 = New System.Windows.Forms.Label
        Me.athScore01 = New System.Windows.Forms.Label
        Me.athName08 = New System.Windows.Forms.Label
        Me.athName10 = New System.Windows.Forms.Label
        Me.athName09 = New System.Windows.Forms.Label
        Me.athName07 = New System.Windows.Forms.Label
        Me.athName06 = New System.Windows.Forms.Label
        Me.athName05 = New System.Windows.Forms.Label
        Me.athName04 = New System.Windows.Forms.Label
        Me.athName03 = New System.Windows.Forms.Label
        Me.athName02 = New System.Windows.Forms.Label
        Me.athScore10 = New System.Windows.Forms.Label
        Me.athScore09 = New System.Windows.Forms.Label
        Me.athScore08 = New System.Windows.Forms.Label
        Me.athScore07 = New System.Windows.Forms.Label
        Me.athScore06 = New System.Windows.Forms.Label
        Me.athScore05 = New System.Windows.Forms.Label
        Me.athScore04 = New System.Windows.Forms.Label
        Me.athScore03 = New System.Windows.Forms.Label
        Me.athScore02 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblTitle = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'athName01
        '
        Me.athName01.BackColor = System.Drawing.Color.Khaki
        Me.athName01.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.athName01.ForeColor = System.Drawing.Color.Crimson
        Me.athName01.Location = New System.Drawing.Point(69, 52)
        Me.athName01.Name = "athName01"
        Me.athName01.Size = New System.Drawing.Size(280, 33)
        Me.athName01.TabIndex = 0
        Me.athName01.Text = "Jordan Example"
        Me.athName01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'athScore01
        '
        Me.athScore01.BackColor = System.Drawing.Color.Khaki
        Me.athScore01.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.athScore01.ForeColor = System.Drawing.Color.Crimson
        Me.athScore01.Location = New System.Drawing.Point(349, 52)
        Me.athScore01.Name = "athScore01"
        Me.athScore01.Size = New System.Drawing.Size(78, 33)
        Me.athScore01.TabIndex = 1
        Me.athScore01.Text = "10521"
        Me.athScore01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'athName08
        '
        Me.athName08.BackColor = System.Drawing.Color.Khaki
        Me.athName08.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.athName08.ForeColor = System.Drawing.Color.Olive
        Me.athName08.Location = New System.Drawing.Point(69, 318)
        Me.athName08.Name = "athName08"
        Me.athName08.Size = New System.Drawing.Size(280, 33)
        Me.athName08.TabIndex = 3
        Me.athName08.Text = "athName08"
        Me.athName08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'athName10
        '
        Me.athName10.BackColor = System.Drawing.Color.Khaki
        Me.athName10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.athName10.ForeColor = System.Drawing.Color.Olive
        Me.athName10.Location = New System.Drawing.Point(69, 394)
        Me.athName10.Name = "athName10"
        Me.athName10.Size = New System.Drawing.Size(280, 33)
        Me.athName10.TabIndex = 4
        Me.athName10.Text = "athName10"
        Me.athName10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'athName09
        '
        Me.athName09.BackColor = System.Drawing.Color.Khaki
        Me.athName09.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.athName09.ForeColor = System.Drawing.Color.Olive
        Me.athName09.Location = New System.Drawing.Point(69, 356)
        Me.athName09.Name = "athName09"
        Me.athName09.Size = New System.Drawing.Size(280, 33)
        Me.athName09.TabIndex = 5
        Me.athName09.Text = "athName09"
        Me.athName09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'athName07
        '
        Me.athName07.BackColor = System.Drawing.Color.Khaki
        Me.athName07.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.athName07.ForeColor = System.Drawing.Color.Olive
        Me.athName07.Location = New System.Drawing.Point(69, 280)
        Me.athName07.Name = "athName07"
        Me.athName07.Size = New System.Drawing.Size(280, 33)
        Me.athName07.TabIndex = 6
        Me.athName07.Text = "athName07"
        Me.athName07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'athName06
        '
        Me.athName06.BackColor = System.Drawing.Color.Khaki
        Me.athName06.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.athName06.ForeColor = System.Drawing.Color.SaddleBrown
        Me.athName06.Location = New System.Drawing.Point(69, 242)
        Me.athName06.Name = "athName06"
        Me.athName06.Size = New System.Drawing.Size(280, 33)
        Me.athName06.TabIndex = 7
        Me.athName06.Text = "athName06"
        Me.athName06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'athName05
        '
        Me.athName05.BackColor = System.Drawing.Color.Khaki
        Me.athName05.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.athName05.ForeColor = System.Drawing.Color.SaddleBrown
        Me.athName05.Location = New System.Drawing.Point(69, 204)
        Me.athName05.Name = "athName05"
        Me.athName05.Size = New System.Drawing.Size(280, 33)
        Me.athName05.TabIndex = 8
        Me.athName05.Text = "athName05"
        Me.athName05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'athName04
        '
        Me.athName04.BackColor = System.Drawing.Color.Khaki
        Me.athName04.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.athName04.ForeColor = System.Drawing.Color.SaddleBrown
        Me.athName04.Location = New System.Drawing.Point(69, 166)
        Me.athName04.Name = "athName04"
        Me.athName04.Size = New System.Drawing.Size(280, 33)
        Me.athName04.TabIndex = 9
        Me.athName04.Text = "athName04"
        Me.athName04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'athName03
        '
        Me.athName03.BackColor = System.Drawing.Color.Khaki
        Me.athName03.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.athName03.ForeColor = System.Drawing.Color.Crimson
        Me.athName03.Location = New System.Drawing.Point(69, 128)
        Me.athName03.Name = "athName03"
        Me.athName03.Size = New System.Drawing.Size(280, 33)
        Me.athName03.TabIndex = 10
        Me.athName03.Text = "athName03"
        Me.athName03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'athName02
        '
        Me.athName02.BackColor = System.Drawing.Color.Khaki
        Me.athName02.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.athName02.ForeColor = System.Drawing.Color.Crimson
        Me.athName02.Location = New System.Drawing.Point(69, 90)
        Me.athName02.Name = "athName02"
        Me.athName02.Size = New System.Drawing.Size(280, 33)
        Me.athName02.TabIndex = 11
        Me.athName02.Text = "THE GREATEST CLOWNSX"
        Me.athName02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'athScore10
        '
        Me.athScore10.BackColor = System.Drawing.Color.Khaki
        Me.athScore10.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.athScore10.ForeColor = System.Drawing.Color.Olive
        Me.athScore10.Location = New System.Drawing.Point(349, 394)
        Me.athScore10.Name = "athScore10"
        Me.athScore10.Size = New System.Drawing.Size(78, 33)
        Me.athScore10.TabIndex = 12
        Me.athScore10.Text = "athScore10"
        Me.athScore10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'athScore09
        '
        Me.athScore09.BackColor = System.Drawing.Color.Khaki
        Me.athScore09.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.athScore09.ForeColor = System.Drawing.Color.Olive
        Me.athScore09.Location = New System.Drawing.Point(349, 356)
        Me.athScore09.Name = "athScore09"
        Me.athScore09.Size = New System.Drawing.Size(78, 33)
        Me.athScore09.TabIndex = 14
        Me.athScore09.Text = "athScore09"
        Me.athScore09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'athScore08
        '
        Me.athScore08.BackColor = System.Drawing.Color.Khaki
        Me.athScore08.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.athScore08.ForeColor = System.Drawing.Color.Olive
        Me.athScore08.Location = New System.Drawing.Point(349, 318)
        Me.athScore08.Name = "athScore08"
        Me.athScore08.Size = New System.Drawing.Size(78, 33)
        Me.athScore08.TabIndex = 15
        Me.athScore08.Text = "athScore08"
        Me.athScore08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'athScore07
        '
        Me.athScore07.BackColor = System.Drawing.Color.Khaki
        Me.athScore07.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.athScore07.ForeColor = System.Drawing.Color.Olive
        Me.athScore07.Location = New System.Drawing.Point(349, 280)
        Me.athScore07.Name = "athScore07"
        Me.athScore07.Size = New System.Drawing.Size(78, 33)
        Me.athScore07.TabIndex = 16
        Me.athScore07.Text = "athScore07"
        Me.athScore07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'athScore06
        '
        Me.athScore06.BackColor = System.Drawing.Color.Khaki
        Me.athScore06.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.athScore06.ForeColor = System.Drawing.Color.SaddleBrown
        Me.athScore06.Location = New System.Drawing.Point(349, 242)
        Me.athScore06.Name = "athScore06"
        Me.athScore06.Size = New System.Drawing.Size(78, 33)
        Me.athScore06.TabIndex = 17
        Me.athScore06.Text = "athScore06"
        Me.athScore06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'athScore05
        '
        Me.athScore05.BackColor = System.Drawing.Color.Khaki
        Me.athScore05.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.athScore05.ForeColor = System.Drawing.Color.SaddleBrown
        Me.athScore05.Location = New System.Drawing.Point(349, 204)
        Me.athScore05.Name = "athScore05"
        Me.athScore05.Size = New System.Drawing.Size(78, 33)
        Me.athScore05.TabIndex = 18
        Me.athScore05.Text = "athScore05"
        Me.athScore05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'athScore04
        '
        Me.athScore04.BackColor = System.Drawing.Color.Khaki
        Me.athScore04.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.athScore04.ForeColor = System.Drawing.Color.SaddleBrown
        Me.athScore04.Location = New System.Drawing.Point(349, 166)
        Me.athScore04.Name = "athScore04"
        Me.athScore04.Size = New System.Drawing.Size(78, 33)
        Me.athScore04.TabIndex = 19
        Me.athScore04.Text = "athScore04"
        Me.athScore04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'athScore03
        '
        Me.athScore03.BackColor = System.Drawing.Color.Khaki
        Me.athScore03.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.athScore03.ForeColor = System.Drawing.Color.Crimson
        Me.athScore03.Location = New System.Drawing.Point(349, 128)
        Me.athScore03.Name = "athScore03"
        Me.athScore03.Size = New System.Drawing.Size(78, 33)
        Me.athScore03.TabIndex = 20
        Me.athScore03.Text = "athScore03"
        Me.athScore03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'athScore02
        '
        Me.athScore02.BackColor = System.Drawing.Color.Khaki
        Me.athScore02.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.athScore02.ForeColor = System.Drawing.Color.Crimson
        Me.athScore02.Location = New System.Drawing.Point(349, 90)
        Me.athScore02.Name = "athScore02"
        Me.athScore02.Size = New System.Drawing.Size(78, 33)
        Me.athScore02.TabIndex = 21
        Me.athScore02.Text = "athScore02"
        Me.athScore02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Gold
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(24, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 33)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "#1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Gold
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(24, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 33)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "#2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Gold
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Location = New System.Drawing.Point(24, 394)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 33)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "#10"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Gold
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.Location = New System.Drawing.Point(24, 356)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 33)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "#9"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Gold
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.Location = New System.Drawing.Point(24, 318)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 33)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "#8"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Gold
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.Location = New System.Drawing.Point(24, 280)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 33)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "#7"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Gold
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.Location = New System.Drawing.Point(24, 242)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(45, 33)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "#6"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Gold
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.Location = New System.Drawing.Point(24, 204)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 33)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "#5"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Gold
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.Location = New System.Drawing.Point(24, 166)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(45, 33)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "#4"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Gold
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.Location = New System.Drawing.Point(24, 128)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 33)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "#3"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Lime
        Me.lblTitle.Font = New System.Drawing.Font("Impact", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblTitle.Location = New System.Drawing.Point(0, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(454, 45)
        Me.lblTitle.TabIndex = 32
        Me.lblTitle.Text = "PrinoRex Simon Hall of Fame"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(352, 440)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 33
        Me.btnClose.Text = "Close"
        '
        'fclsATH
        '
        Me.AcceptButton = Me.btnClose
        Me.AutoScale = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
        Me.BackColor = System.Drawing.Color.Lime
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(450, 483)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.athScore02)
        Me.Controls.Add(Me.athScore03)
        Me.Controls.Add(Me.athScore04)
        Me.Controls.Add(Me.athScore05)
        Me.Controls.Add(Me.athScore06)
        Me.Controls.Add(Me.athScore07)
        Me.Controls.Add(Me.athScore08)
        Me.Controls.Add(Me.athScore09)
        Me.Controls.Add(Me.athScore10)
        Me.Controls.Add(Me.athName02)
        Me.Controls.Add(Me.athName03)
        Me.Controls.Add(Me.athName04)
        Me.Controls.Add(Me.athName05)
        Me.Controls.Add(Me.athName06)
        Me.Controls.Add(Me.athName07)
        Me.Controls.Add(Me.athName09)
        Me.Controls.Add(Me.athName10)
        Me.Controls.Add(Me.athName08)
        Me.Controls.Add(Me.athScore01)
        Me.Controls.Add(Me.athName01)
        Me.Controls.Add(Me.lblTitle)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fclsATH"
        Me.ShowInTaskbar = False
        Me.Text = "ALL-TIME HIGH SCORES !!!"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents athName01 As System.Windows.Forms.Label
    Friend WithEvents athScore01 As System.Windows.Forms.Label
    Friend WithEvents athName08 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents athName10 As System.Windows.Forms.Label
    Friend WithEvents athName09 As System.Windows.Forms.Label
    Friend WithEvents athName07 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents athName06 As System.Windows.Forms.Label
    Friend WithEvents athName05 As System.Windows.Forms.Label
    Friend WithEvents athName04 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents athName03 As System.Windows.Forms.Label
    Friend WithEvents athName02 As System.Windows.Forms.Label
    Friend WithEvents athScore10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents athScore09 As System.Windows.Forms.Label
    Friend WithEvents athScore08 As System.Windows.Forms.Label
    Friend WithEvents athScore07 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents athScore06 As System.Windows.Forms.Label
    Friend WithEvents athScore05 As System.Windows.Forms.Label
    Friend WithEvents athScore04 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents athScore03 As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents athScore02 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
