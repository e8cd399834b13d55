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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.Panel47 = New System.Windows.Forms.Panel()
        Me.Panel48 = New System.Windows.Forms.Panel()
        Me.Panel49 = New System.Windows.Forms.Panel()
        Me.Panel50 = New System.Windows.Forms.Panel()
        Me.Panel51 = New System.Windows.Forms.Panel()
        Me.Panel52 = New System.Windows.Forms.Panel()
        Me.Panel53 = New System.Windows.Forms.Panel()
        Me.Panel54 = New System.Windows.Forms.Panel()
        Me.Panel55 = New System.Windows.Forms.Panel()
        Me.Panel56 = New System.Windows.Forms.Panel()
        Me.Panel57 = New System.Windows.Forms.Panel()
        Me.Panel58 = New System.Windows.Forms.Panel()
        Me.Panel59 = New System.Windows.Forms.Panel()
        Me.Panel60 = New System.Windows.Forms.Panel()
        Me.Panel61 = New System.Windows.Forms.Panel()
        Me.Panel62 = New System.Windows.Forms.Panel()
        Me.Panel63 = New System.Windows.Forms.Panel()
        Me.Panel64 = New System.Windows.Forms.Panel()
        Me.Panel65 = New System.Windows.Forms.Panel()
        Me.Panel66 = New System.Windows.Forms.Panel()
        Me.Panel67 = New System.Windows.Forms.Panel()
        Me.Panel68 = New System.Windows.Forms.Panel()
        Me.Panel69 = New System.Windows.Forms.Panel()
        Me.Panel70 = New System.Windows.Forms.Panel()
        Me.Panel71 = New System.Windows.Forms.Panel()
        Me.Panel72 = New System.Windows.Forms.Panel()
        Me.Panel73 = New System.Windows.Forms.Panel()
        Me.Panel74 = New System.Windows.Forms.Panel()
        Me.Panel75 = New System.Windows.Forms.Panel()
        Me.Panel76 = New System.Windows.Forms.Panel()
        Me.Panel77 = New System.Windows.Forms.Panel()
        Me.Panel78 = New System.Windows.Forms.Panel()
        Me.Panel79 = New System.Windows.Forms.Panel()
        Me.Panel80 = New System.Windows.Forms.Panel()
        Me.Panel81 = New System.Windows.Forms.Panel()
        Me.Panel82 = New System.Windows.Forms.Panel()
        Me.Panel83 = New System.Windows.Forms.Panel()
        Me.Panel84 = New System.Windows.Forms.Panel()
        Me.Panel85 = New System.Windows.Forms.Panel()
        Me.Panel86 = New System.Windows.Forms.Panel()
        Me.Panel87 = New System.Windows.Forms.Panel()
        Me.Panel88 = New System.Windows.Forms.Panel()
        Me.Panel89 = New System.Windows.Forms.Panel()
        Me.Panel90 = New System.Windows.Forms.Panel()
        Me.Panel91 = New System.Windows.Forms.Panel()
        Me.Panel92 = New System.Windows.Forms.Panel()
        Me.Panel93 = New System.Windows.Forms.Panel()
        Me.Panel94 = New System.Windows.Forms.Panel()
        Me.Panel95 = New System.Windows.Forms.Panel()
        Me.Panel96 = New System.Windows.Forms.Panel()
        Me.Panel97 = New System.Windows.Forms.Panel()
        Me.Panel98 = New System.Windows.Forms.Panel()
        Me.Panel99 = New System.Windows.Forms.Panel()
        Me.Panel100 = New System.Windows.Forms.Panel()
        Me.Panel101 = New System.Windows.Forms.Panel()
        Me.Panel102 = New System.Windows.Forms.Panel()
        Me.Panel103 = New System.Windows.Forms.Panel()
        Me.Panel104 = New System.Windows.Forms.Panel()
        Me.Panel105 = New System.Windows.Forms.Panel()
        Me.Panel106 = New System.Windows.Forms.Panel()
        Me.Panel107 = New System.Windows.Forms.Panel()
        Me.Panel108 = New System.Windows.Forms.Panel()
        Me.Panel109 = New System.Windows.Forms.Panel()
        Me.Panel110 = New System.Windows.Forms.Panel()
        Me.Panel111 = New System.Windows.Forms.Panel()
        Me.Panel112 = New System.Windows.Forms.Panel()
        Me.Panel113 = New System.Windows.Forms.Panel()
        Me.Panel114 = New System.Windows.Forms.Panel()
        Me.Panel115 = New System.Windows.Forms.Panel()
        Me.Panel116 = New System.Windows.Forms.Panel()
        Me.Panel117 = New System.Windows.Forms.Panel()
        Me.Panel118 = New System.Windows.Forms.Panel()
        Me.Panel119 = New System.Windows.Forms.Panel()
        Me.Panel120 = New System.Windows.Forms.Panel()
        Me.Panel121 = New System.Windows.Forms.Panel()
        Me.Panel122 = New System.Windows.Forms.Panel()
        Me.Panel123 = New System.Windows.Forms.Panel()
        Me.Panel124 = New System.Windows.Forms.Panel()
        Me.Panel125 = New System.Windows.Forms.Panel()
        Me.Panel126 = New System.Windows.Forms.Panel()
        Me.Panel127 = New System.Windows.Forms.Panel()
        Me.Panel128 = New System.Windows.Forms.Panel()
        Me.Panel129 = New System.Windows.Forms.Panel()
        Me.Panel130 = New System.Windows.Forms.Panel()
        Me.Panel131 = New System.Windows.Forms.Panel()
        Me.Panel132 = New System.Windows.Forms.Panel()
        Me.Panel133 = New System.Windows.Forms.Panel()
        Me.Panel134 = New System.Windows.Forms.Panel()
        Me.Panel135 = New System.Windows.Forms.Panel()
        Me.Panel136 = New System.Windows.Forms.Panel()
        Me.Panel137 = New System.Windows.Forms.Panel()
        Me.Panel138 = New System.Windows.Forms.Panel()
        Me.Panel139 = New System.Windows.Forms.Panel()
        Me.Panel140 = New System.Windows.Forms.Panel()
        Me.Panel141 = New System.Windows.Forms.Panel()
        Me.Panel142 = New System.Windows.Forms.Panel()
        Me.Panel143 = New System.Windows.Forms.Panel()
        Me.Panel144 = New System.Windows.Forms.Panel()
        Me.Panel145 = New System.Windows.Forms.Panel()
        Me.Panel146 = New System.Windows.Forms.Panel()
        Me.Panel147 = New System.Windows.Forms.Panel()
        Me.Panel148 = New System.Windows.Forms.Panel()
        Me.Panel149 = New System.Windows.Forms.Panel()
        Me.Panel150 = New System.Windows.Forms.Panel()
        Me.Panel151 = New System.Windows.Forms.Panel()
        Me.Panel152 = New System.Windows.Forms.Panel()
        Me.Panel154 = New System.Windows.Forms.Panel()
        Me.Panel160 = New System.Windows.Forms.Panel()
        Me.Panel161 = New System.Windows.Forms.Panel()
        Me.Panel162 = New System.Windows.Forms.Panel()
        Me.Panel163 = New System.Windows.Forms.Panel()
        Me.Panel164 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.Panel45.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.Panel53.SuspendLayout()
        Me.Panel57.SuspendLayout()
        Me.Panel61.SuspendLayout()
        Me.Panel65.SuspendLayout()
        Me.Panel69.SuspendLayout()
        Me.Panel73.SuspendLayout()
        Me.Panel77.SuspendLayout()
        Me.Panel81.SuspendLayout()
        Me.Panel85.SuspendLayout()
        Me.Panel89.SuspendLayout()
        Me.Panel93.SuspendLayout()
        Me.Panel97.SuspendLayout()
        Me.Panel101.SuspendLayout()
        Me.Panel105.SuspendLayout()
        Me.Panel109.SuspendLayout()
        Me.Panel113.SuspendLayout()
        Me.Panel117.SuspendLayout()
        Me.Panel121.SuspendLayout()
        Me.Panel125.SuspendLayout()
        Me.Panel129.SuspendLayout()
        Me.Panel133.SuspendLayout()
        Me.Panel138.SuspendLayout()
        Me.Panel143.SuspendLayout()
        Me.Panel149.SuspendLayout()
        Me.Panel161.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Location = New System.Drawing.Point(150, 316)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(50, 50)
        Me.Panel1.TabIndex = 0
        '
        'Panel4
        '
        Me.Panel4.Location = New System.Drawing.Point(-100, 52)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(50, 50)
        Me.Panel4.TabIndex = 5
        '
        'Panel6
        '
        Me.Panel6.Location = New System.Drawing.Point(0, 52)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(50, 50)
        Me.Panel6.TabIndex = 3
        '
        'Panel5
        '
        Me.Panel5.Location = New System.Drawing.Point(-51, 52)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(50, 50)
        Me.Panel5.TabIndex = 4
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel2.Location = New System.Drawing.Point(99, 316)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(50, 50)
        Me.Panel2.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel3.Location = New System.Drawing.Point(48, 316)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(50, 50)
        Me.Panel3.TabIndex = 2
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel7.Location = New System.Drawing.Point(48, 368)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(50, 50)
        Me.Panel7.TabIndex = 8
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel8.Controls.Add(Me.Panel10)
        Me.Panel8.Controls.Add(Me.Panel11)
        Me.Panel8.Controls.Add(Me.Panel12)
        Me.Panel8.Location = New System.Drawing.Point(150, 368)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(50, 50)
        Me.Panel8.TabIndex = 6
        '
        'Panel10
        '
        Me.Panel10.Location = New System.Drawing.Point(-100, 53)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(50, 50)
        Me.Panel10.TabIndex = 11
        '
        'Panel11
        '
        Me.Panel11.Location = New System.Drawing.Point(0, 53)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(50, 50)
        Me.Panel11.TabIndex = 9
        '
        'Panel12
        '
        Me.Panel12.Location = New System.Drawing.Point(-51, 53)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(50, 50)
        Me.Panel12.TabIndex = 10
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel9.Location = New System.Drawing.Point(99, 368)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(50, 50)
        Me.Panel9.TabIndex = 7
        '
        'Panel13
        '
        Me.Panel13.Location = New System.Drawing.Point(-100, 53)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(50, 50)
        Me.Panel13.TabIndex = 11
        '
        'Panel14
        '
        Me.Panel14.Location = New System.Drawing.Point(0, 53)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(50, 50)
        Me.Panel14.TabIndex = 9
        '
        'Panel15
        '
        Me.Panel15.Location = New System.Drawing.Point(-51, 53)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(50, 50)
        Me.Panel15.TabIndex = 10
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel16.Location = New System.Drawing.Point(214, 538)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(50, 50)
        Me.Panel16.TabIndex = 14
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel17.Location = New System.Drawing.Point(214, 482)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(50, 50)
        Me.Panel17.TabIndex = 11
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel18.Controls.Add(Me.Panel13)
        Me.Panel18.Controls.Add(Me.Panel14)
        Me.Panel18.Controls.Add(Me.Panel15)
        Me.Panel18.Location = New System.Drawing.Point(320, 538)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(50, 50)
        Me.Panel18.TabIndex = 12
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel19.Location = New System.Drawing.Point(266, 538)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(50, 50)
        Me.Panel19.TabIndex = 13
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel20.Location = New System.Drawing.Point(266, 482)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(50, 50)
        Me.Panel20.TabIndex = 10
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel21.Controls.Add(Me.Panel22)
        Me.Panel21.Controls.Add(Me.Panel23)
        Me.Panel21.Controls.Add(Me.Panel24)
        Me.Panel21.Location = New System.Drawing.Point(320, 482)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(50, 50)
        Me.Panel21.TabIndex = 9
        '
        'Panel22
        '
        Me.Panel22.Location = New System.Drawing.Point(-100, 52)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(50, 50)
        Me.Panel22.TabIndex = 5
        '
        'Panel23
        '
        Me.Panel23.Location = New System.Drawing.Point(0, 52)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(50, 50)
        Me.Panel23.TabIndex = 3
        '
        'Panel24
        '
        Me.Panel24.Location = New System.Drawing.Point(-51, 52)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(50, 50)
        Me.Panel24.TabIndex = 4
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel25.Controls.Add(Me.Panel26)
        Me.Panel25.Controls.Add(Me.Panel27)
        Me.Panel25.Controls.Add(Me.Panel28)
        Me.Panel25.Location = New System.Drawing.Point(373, 538)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(50, 50)
        Me.Panel25.TabIndex = 14
        '
        'Panel26
        '
        Me.Panel26.Location = New System.Drawing.Point(-100, 53)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(50, 50)
        Me.Panel26.TabIndex = 11
        '
        'Panel27
        '
        Me.Panel27.Location = New System.Drawing.Point(0, 53)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(50, 50)
        Me.Panel27.TabIndex = 9
        '
        'Panel28
        '
        Me.Panel28.Location = New System.Drawing.Point(-51, 53)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(50, 50)
        Me.Panel28.TabIndex = 10
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel29.Controls.Add(Me.Panel30)
        Me.Panel29.Controls.Add(Me.Panel31)
        Me.Panel29.Controls.Add(Me.Panel32)
        Me.Panel29.Location = New System.Drawing.Point(373, 482)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(50, 50)
        Me.Panel29.TabIndex = 13
        '
        'Panel30
        '
        Me.Panel30.Location = New System.Drawing.Point(-100, 52)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(50, 50)
        Me.Panel30.TabIndex = 5
        '
        'Panel31
        '
        Me.Panel31.Location = New System.Drawing.Point(0, 52)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(50, 50)
        Me.Panel31.TabIndex = 3
        '
        'Panel32
        '
        Me.Panel32.Location = New System.Drawing.Point(-51, 52)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(50, 50)
        Me.Panel32.TabIndex = 4
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel33.Controls.Add(Me.Panel34)
        Me.Panel33.Controls.Add(Me.Panel35)
        Me.Panel33.Controls.Add(Me.Panel36)
        Me.Panel33.Location = New System.Drawing.Point(429, 413)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(50, 50)
        Me.Panel33.TabIndex = 16
        '
        'Panel34
        '
        Me.Panel34.Location = New System.Drawing.Point(-100, 53)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(50, 50)
        Me.Panel34.TabIndex = 11
        '
        'Panel35
        '
        Me.Panel35.Location = New System.Drawing.Point(0, 53)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(50, 50)
        Me.Panel35.TabIndex = 9
        '
        'Panel36
        '
        Me.Panel36.Location = New System.Drawing.Point(-51, 53)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(50, 50)
        Me.Panel36.TabIndex = 10
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel37.Controls.Add(Me.Panel38)
        Me.Panel37.Controls.Add(Me.Panel39)
        Me.Panel37.Controls.Add(Me.Panel40)
        Me.Panel37.Location = New System.Drawing.Point(373, 367)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(50, 50)
        Me.Panel37.TabIndex = 15
        '
        'Panel38
        '
        Me.Panel38.Location = New System.Drawing.Point(-100, 52)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(50, 50)
        Me.Panel38.TabIndex = 5
        '
        'Panel39
        '
        Me.Panel39.Location = New System.Drawing.Point(0, 52)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(50, 50)
        Me.Panel39.TabIndex = 3
        '
        'Panel40
        '
        Me.Panel40.Location = New System.Drawing.Point(-51, 52)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(50, 50)
        Me.Panel40.TabIndex = 4
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel41.Controls.Add(Me.Panel42)
        Me.Panel41.Controls.Add(Me.Panel43)
        Me.Panel41.Controls.Add(Me.Panel44)
        Me.Panel41.Location = New System.Drawing.Point(316, 336)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(50, 50)
        Me.Panel41.TabIndex = 16
        '
        'Panel42
        '
        Me.Panel42.Location = New System.Drawing.Point(-100, 52)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(50, 50)
        Me.Panel42.TabIndex = 5
        '
        'Panel43
        '
        Me.Panel43.Location = New System.Drawing.Point(0, 52)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(50, 50)
        Me.Panel43.TabIndex = 3
        '
        'Panel44
        '
        Me.Panel44.Location = New System.Drawing.Point(-51, 52)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(50, 50)
        Me.Panel44.TabIndex = 4
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel45.Controls.Add(Me.Panel46)
        Me.Panel45.Controls.Add(Me.Panel47)
        Me.Panel45.Controls.Add(Me.Panel48)
        Me.Panel45.Location = New System.Drawing.Point(260, 301)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(50, 50)
        Me.Panel45.TabIndex = 17
        '
        'Panel46
        '
        Me.Panel46.Location = New System.Drawing.Point(-100, 52)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(50, 50)
        Me.Panel46.TabIndex = 5
        '
        'Panel47
        '
        Me.Panel47.Location = New System.Drawing.Point(0, 52)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(50, 50)
        Me.Panel47.TabIndex = 3
        '
        'Panel48
        '
        Me.Panel48.Location = New System.Drawing.Point(-51, 52)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(50, 50)
        Me.Panel48.TabIndex = 4
        '
        'Panel49
        '
        Me.Panel49.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel49.Controls.Add(Me.Panel50)
        Me.Panel49.Controls.Add(Me.Panel51)
        Me.Panel49.Controls.Add(Me.Panel52)
        Me.Panel49.Location = New System.Drawing.Point(204, 271)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(50, 50)
        Me.Panel49.TabIndex = 18
        '
        'Panel50
        '
        Me.Panel50.Location = New System.Drawing.Point(-100, 52)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(50, 50)
        Me.Panel50.TabIndex = 5
        '
        'Panel51
        '
        Me.Panel51.Location = New System.Drawing.Point(0, 52)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(50, 50)
        Me.Panel51.TabIndex = 3
        '
        'Panel52
        '
        Me.Panel52.Location = New System.Drawing.Point(-51, 52)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(50, 50)
        Me.Panel52.TabIndex = 4
        '
        'Panel53
        '
        Me.Panel53.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel53.Controls.Add(Me.Panel54)
        Me.Panel53.Controls.Add(Me.Panel55)
        Me.Panel53.Controls.Add(Me.Panel56)
        Me.Panel53.Location = New System.Drawing.Point(204, 215)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(50, 50)
        Me.Panel53.TabIndex = 23
        '
        'Panel54
        '
        Me.Panel54.Location = New System.Drawing.Point(-100, 52)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(50, 50)
        Me.Panel54.TabIndex = 5
        '
        'Panel55
        '
        Me.Panel55.Location = New System.Drawing.Point(0, 52)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(50, 50)
        Me.Panel55.TabIndex = 3
        '
        'Panel56
        '
        Me.Panel56.Location = New System.Drawing.Point(-51, 52)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(50, 50)
        Me.Panel56.TabIndex = 4
        '
        'Panel57
        '
        Me.Panel57.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel57.Controls.Add(Me.Panel58)
        Me.Panel57.Controls.Add(Me.Panel59)
        Me.Panel57.Controls.Add(Me.Panel60)
        Me.Panel57.Location = New System.Drawing.Point(260, 245)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(50, 50)
        Me.Panel57.TabIndex = 22
        '
        'Panel58
        '
        Me.Panel58.Location = New System.Drawing.Point(-100, 52)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(50, 50)
        Me.Panel58.TabIndex = 5
        '
        'Panel59
        '
        Me.Panel59.Location = New System.Drawing.Point(0, 52)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(50, 50)
        Me.Panel59.TabIndex = 3
        '
        'Panel60
        '
        Me.Panel60.Location = New System.Drawing.Point(-51, 52)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(50, 50)
        Me.Panel60.TabIndex = 4
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel61.Controls.Add(Me.Panel62)
        Me.Panel61.Controls.Add(Me.Panel63)
        Me.Panel61.Controls.Add(Me.Panel64)
        Me.Panel61.Location = New System.Drawing.Point(316, 280)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(50, 50)
        Me.Panel61.TabIndex = 20
        '
        'Panel62
        '
        Me.Panel62.Location = New System.Drawing.Point(-100, 52)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(50, 50)
        Me.Panel62.TabIndex = 5
        '
        'Panel63
        '
        Me.Panel63.Location = New System.Drawing.Point(0, 52)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(50, 50)
        Me.Panel63.TabIndex = 3
        '
        'Panel64
        '
        Me.Panel64.Location = New System.Drawing.Point(-51, 52)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(50, 50)
        Me.Panel64.TabIndex = 4
        '
        'Panel65
        '
        Me.Panel65.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel65.Controls.Add(Me.Panel66)
        Me.Panel65.Controls.Add(Me.Panel67)
        Me.Panel65.Controls.Add(Me.Panel68)
        Me.Panel65.Location = New System.Drawing.Point(429, 357)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(50, 50)
        Me.Panel65.TabIndex = 21
        '
        'Panel66
        '
        Me.Panel66.Location = New System.Drawing.Point(-100, 53)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(50, 50)
        Me.Panel66.TabIndex = 11
        '
        'Panel67
        '
        Me.Panel67.Location = New System.Drawing.Point(0, 53)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(50, 50)
        Me.Panel67.TabIndex = 9
        '
        'Panel68
        '
        Me.Panel68.Location = New System.Drawing.Point(-51, 53)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(50, 50)
        Me.Panel68.TabIndex = 10
        '
        'Panel69
        '
        Me.Panel69.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel69.Controls.Add(Me.Panel70)
        Me.Panel69.Controls.Add(Me.Panel71)
        Me.Panel69.Controls.Add(Me.Panel72)
        Me.Panel69.Location = New System.Drawing.Point(373, 311)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(50, 50)
        Me.Panel69.TabIndex = 19
        '
        'Panel70
        '
        Me.Panel70.Location = New System.Drawing.Point(-100, 52)
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Size = New System.Drawing.Size(50, 50)
        Me.Panel70.TabIndex = 5
        '
        'Panel71
        '
        Me.Panel71.Location = New System.Drawing.Point(0, 52)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(50, 50)
        Me.Panel71.TabIndex = 3
        '
        'Panel72
        '
        Me.Panel72.Location = New System.Drawing.Point(-51, 52)
        Me.Panel72.Name = "Panel72"
        Me.Panel72.Size = New System.Drawing.Size(50, 50)
        Me.Panel72.TabIndex = 4
        '
        'Panel73
        '
        Me.Panel73.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel73.Controls.Add(Me.Panel74)
        Me.Panel73.Controls.Add(Me.Panel75)
        Me.Panel73.Controls.Add(Me.Panel76)
        Me.Panel73.Location = New System.Drawing.Point(204, 104)
        Me.Panel73.Name = "Panel73"
        Me.Panel73.Size = New System.Drawing.Size(50, 50)
        Me.Panel73.TabIndex = 33
        '
        'Panel74
        '
        Me.Panel74.Location = New System.Drawing.Point(-100, 52)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New System.Drawing.Size(50, 50)
        Me.Panel74.TabIndex = 5
        '
        'Panel75
        '
        Me.Panel75.Location = New System.Drawing.Point(0, 52)
        Me.Panel75.Name = "Panel75"
        Me.Panel75.Size = New System.Drawing.Size(50, 50)
        Me.Panel75.TabIndex = 3
        '
        'Panel76
        '
        Me.Panel76.Location = New System.Drawing.Point(-51, 52)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(50, 50)
        Me.Panel76.TabIndex = 4
        '
        'Panel77
        '
        Me.Panel77.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel77.Controls.Add(Me.Panel78)
        Me.Panel77.Controls.Add(Me.Panel79)
        Me.Panel77.Controls.Add(Me.Panel80)
        Me.Panel77.Location = New System.Drawing.Point(204, 160)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(50, 50)
        Me.Panel77.TabIndex = 28
        '
        'Panel78
        '
        Me.Panel78.Location = New System.Drawing.Point(-100, 52)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Size = New System.Drawing.Size(50, 50)
        Me.Panel78.TabIndex = 5
        '
        'Panel79
        '
        Me.Panel79.Location = New System.Drawing.Point(0, 52)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(50, 50)
        Me.Panel79.TabIndex = 3
        '
        'Panel80
        '
        Me.Panel80.Location = New System.Drawing.Point(-51, 52)
        Me.Panel80.Name = "Panel80"
        Me.Panel80.Size = New System.Drawing.Size(50, 50)
        Me.Panel80.TabIndex = 4
        '
        'Panel81
        '
        Me.Panel81.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel81.Controls.Add(Me.Panel82)
        Me.Panel81.Controls.Add(Me.Panel83)
        Me.Panel81.Controls.Add(Me.Panel84)
        Me.Panel81.Location = New System.Drawing.Point(260, 134)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(50, 50)
        Me.Panel81.TabIndex = 32
        '
        'Panel82
        '
        Me.Panel82.Location = New System.Drawing.Point(-100, 52)
        Me.Panel82.Name = "Panel82"
        Me.Panel82.Size = New System.Drawing.Size(50, 50)
        Me.Panel82.TabIndex = 5
        '
        'Panel83
        '
        Me.Panel83.Location = New System.Drawing.Point(0, 52)
        Me.Panel83.Name = "Panel83"
        Me.Panel83.Size = New System.Drawing.Size(50, 50)
        Me.Panel83.TabIndex = 3
        '
        'Panel84
        '
        Me.Panel84.Location = New System.Drawing.Point(-51, 52)
        Me.Panel84.Name = "Panel84"
        Me.Panel84.Size = New System.Drawing.Size(50, 50)
        Me.Panel84.TabIndex = 4
        '
        'Panel85
        '
        Me.Panel85.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel85.Controls.Add(Me.Panel86)
        Me.Panel85.Controls.Add(Me.Panel87)
        Me.Panel85.Controls.Add(Me.Panel88)
        Me.Panel85.Location = New System.Drawing.Point(260, 190)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Size = New System.Drawing.Size(50, 50)
        Me.Panel85.TabIndex = 27
        '
        'Panel86
        '
        Me.Panel86.Location = New System.Drawing.Point(-100, 52)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Size = New System.Drawing.Size(50, 50)
        Me.Panel86.TabIndex = 5
        '
        'Panel87
        '
        Me.Panel87.Location = New System.Drawing.Point(0, 52)
        Me.Panel87.Name = "Panel87"
        Me.Panel87.Size = New System.Drawing.Size(50, 50)
        Me.Panel87.TabIndex = 3
        '
        'Panel88
        '
        Me.Panel88.Location = New System.Drawing.Point(-51, 52)
        Me.Panel88.Name = "Panel88"
        Me.Panel88.Size = New System.Drawing.Size(50, 50)
        Me.Panel88.TabIndex = 4
        '
        'Panel89
        '
        Me.Panel89.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel89.Controls.Add(Me.Panel90)
        Me.Panel89.Controls.Add(Me.Panel91)
        Me.Panel89.Controls.Add(Me.Panel92)
        Me.Panel89.Location = New System.Drawing.Point(316, 169)
        Me.Panel89.Name = "Panel89"
        Me.Panel89.Size = New System.Drawing.Size(50, 50)
        Me.Panel89.TabIndex = 30
        '
        'Panel90
        '
        Me.Panel90.Location = New System.Drawing.Point(-100, 52)
        Me.Panel90.Name = "Panel90"
        Me.Panel90.Size = New System.Drawing.Size(50, 50)
        Me.Panel90.TabIndex = 5
        '
        'Panel91
        '
        Me.Panel91.Location = New System.Drawing.Point(0, 52)
        Me.Panel91.Name = "Panel91"
        Me.Panel91.Size = New System.Drawing.Size(50, 50)
        Me.Panel91.TabIndex = 3
        '
        'Panel92
        '
        Me.Panel92.Location = New System.Drawing.Point(-51, 52)
        Me.Panel92.Name = "Panel92"
        Me.Panel92.Size = New System.Drawing.Size(50, 50)
        Me.Panel92.TabIndex = 4
        '
        'Panel93
        '
        Me.Panel93.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel93.Controls.Add(Me.Panel94)
        Me.Panel93.Controls.Add(Me.Panel95)
        Me.Panel93.Controls.Add(Me.Panel96)
        Me.Panel93.Location = New System.Drawing.Point(429, 246)
        Me.Panel93.Name = "Panel93"
        Me.Panel93.Size = New System.Drawing.Size(50, 50)
        Me.Panel93.TabIndex = 31
        '
        'Panel94
        '
        Me.Panel94.Location = New System.Drawing.Point(-100, 53)
        Me.Panel94.Name = "Panel94"
        Me.Panel94.Size = New System.Drawing.Size(50, 50)
        Me.Panel94.TabIndex = 11
        '
        'Panel95
        '
        Me.Panel95.Location = New System.Drawing.Point(0, 53)
        Me.Panel95.Name = "Panel95"
        Me.Panel95.Size = New System.Drawing.Size(50, 50)
        Me.Panel95.TabIndex = 9
        '
        'Panel96
        '
        Me.Panel96.Location = New System.Drawing.Point(-51, 53)
        Me.Panel96.Name = "Panel96"
        Me.Panel96.Size = New System.Drawing.Size(50, 50)
        Me.Panel96.TabIndex = 10
        '
        'Panel97
        '
        Me.Panel97.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel97.Controls.Add(Me.Panel98)
        Me.Panel97.Controls.Add(Me.Panel99)
        Me.Panel97.Controls.Add(Me.Panel100)
        Me.Panel97.Location = New System.Drawing.Point(316, 225)
        Me.Panel97.Name = "Panel97"
        Me.Panel97.Size = New System.Drawing.Size(50, 50)
        Me.Panel97.TabIndex = 25
        '
        'Panel98
        '
        Me.Panel98.Location = New System.Drawing.Point(-100, 52)
        Me.Panel98.Name = "Panel98"
        Me.Panel98.Size = New System.Drawing.Size(50, 50)
        Me.Panel98.TabIndex = 5
        '
        'Panel99
        '
        Me.Panel99.Location = New System.Drawing.Point(0, 52)
        Me.Panel99.Name = "Panel99"
        Me.Panel99.Size = New System.Drawing.Size(50, 50)
        Me.Panel99.TabIndex = 3
        '
        'Panel100
        '
        Me.Panel100.Location = New System.Drawing.Point(-51, 52)
        Me.Panel100.Name = "Panel100"
        Me.Panel100.Size = New System.Drawing.Size(50, 50)
        Me.Panel100.TabIndex = 4
        '
        'Panel101
        '
        Me.Panel101.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel101.Controls.Add(Me.Panel102)
        Me.Panel101.Controls.Add(Me.Panel103)
        Me.Panel101.Controls.Add(Me.Panel104)
        Me.Panel101.Location = New System.Drawing.Point(373, 200)
        Me.Panel101.Name = "Panel101"
        Me.Panel101.Size = New System.Drawing.Size(50, 50)
        Me.Panel101.TabIndex = 29
        '
        'Panel102
        '
        Me.Panel102.Location = New System.Drawing.Point(-100, 52)
        Me.Panel102.Name = "Panel102"
        Me.Panel102.Size = New System.Drawing.Size(50, 50)
        Me.Panel102.TabIndex = 5
        '
        'Panel103
        '
        Me.Panel103.Location = New System.Drawing.Point(0, 52)
        Me.Panel103.Name = "Panel103"
        Me.Panel103.Size = New System.Drawing.Size(50, 50)
        Me.Panel103.TabIndex = 3
        '
        'Panel104
        '
        Me.Panel104.Location = New System.Drawing.Point(-51, 52)
        Me.Panel104.Name = "Panel104"
        Me.Panel104.Size = New System.Drawing.Size(50, 50)
        Me.Panel104.TabIndex = 4
        '
        'Panel105
        '
        Me.Panel105.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel105.Controls.Add(Me.Panel106)
        Me.Panel105.Controls.Add(Me.Panel107)
        Me.Panel105.Controls.Add(Me.Panel108)
        Me.Panel105.Location = New System.Drawing.Point(429, 302)
        Me.Panel105.Name = "Panel105"
        Me.Panel105.Size = New System.Drawing.Size(50, 50)
        Me.Panel105.TabIndex = 26
        '
        'Panel106
        '
        Me.Panel106.Location = New System.Drawing.Point(-100, 53)
        Me.Panel106.Name = "Panel106"
        Me.Panel106.Size = New System.Drawing.Size(50, 50)
        Me.Panel106.TabIndex = 11
        '
        'Panel107
        '
        Me.Panel107.Location = New System.Drawing.Point(0, 53)
        Me.Panel107.Name = "Panel107"
        Me.Panel107.Size = New System.Drawing.Size(50, 50)
        Me.Panel107.TabIndex = 9
        '
        'Panel108
        '
        Me.Panel108.Location = New System.Drawing.Point(-51, 53)
        Me.Panel108.Name = "Panel108"
        Me.Panel108.Size = New System.Drawing.Size(50, 50)
        Me.Panel108.TabIndex = 10
        '
        'Panel109
        '
        Me.Panel109.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel109.Controls.Add(Me.Panel110)
        Me.Panel109.Controls.Add(Me.Panel111)
        Me.Panel109.Controls.Add(Me.Panel112)
        Me.Panel109.Location = New System.Drawing.Point(373, 256)
        Me.Panel109.Name = "Panel109"
        Me.Panel109.Size = New System.Drawing.Size(50, 50)
        Me.Panel109.TabIndex = 24
        '
        'Panel110
        '
        Me.Panel110.Location = New System.Drawing.Point(-100, 52)
        Me.Panel110.Name = "Panel110"
        Me.Panel110.Size = New System.Drawing.Size(50, 50)
        Me.Panel110.TabIndex = 5
        '
        'Panel111
        '
        Me.Panel111.Location = New System.Drawing.Point(0, 52)
        Me.Panel111.Name = "Panel111"
        Me.Panel111.Size = New System.Drawing.Size(50, 50)
        Me.Panel111.TabIndex = 3
        '
        'Panel112
        '
        Me.Panel112.Location = New System.Drawing.Point(-51, 52)
        Me.Panel112.Name = "Panel112"
        Me.Panel112.Size = New System.Drawing.Size(50, 50)
        Me.Panel112.TabIndex = 4
        '
        'Panel113
        '
        Me.Panel113.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel113.Controls.Add(Me.Panel114)
        Me.Panel113.Controls.Add(Me.Panel115)
        Me.Panel113.Controls.Add(Me.Panel116)
        Me.Panel113.Location = New System.Drawing.Point(204, 48)
        Me.Panel113.Name = "Panel113"
        Me.Panel113.Size = New System.Drawing.Size(50, 50)
        Me.Panel113.TabIndex = 38
        '
        'Panel114
        '
        Me.Panel114.Location = New System.Drawing.Point(-100, 52)
        Me.Panel114.Name = "Panel114"
        Me.Panel114.Size = New System.Drawing.Size(50, 50)
        Me.Panel114.TabIndex = 5
        '
        'Panel115
        '
        Me.Panel115.Location = New System.Drawing.Point(0, 52)
        Me.Panel115.Name = "Panel115"
        Me.Panel115.Size = New System.Drawing.Size(50, 50)
        Me.Panel115.TabIndex = 3
        '
        'Panel116
        '
        Me.Panel116.Location = New System.Drawing.Point(-51, 52)
        Me.Panel116.Name = "Panel116"
        Me.Panel116.Size = New System.Drawing.Size(50, 50)
        Me.Panel116.TabIndex = 4
        '
        'Panel117
        '
        Me.Panel117.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel117.Controls.Add(Me.Panel118)
        Me.Panel117.Controls.Add(Me.Panel119)
        Me.Panel117.Controls.Add(Me.Panel120)
        Me.Panel117.Location = New System.Drawing.Point(260, 78)
        Me.Panel117.Name = "Panel117"
        Me.Panel117.Size = New System.Drawing.Size(50, 50)
        Me.Panel117.TabIndex = 37
        '
        'Panel118
        '
        Me.Panel118.Location = New System.Drawing.Point(-100, 52)
        Me.Panel118.Name = "Panel118"
        Me.Panel118.Size = New System.Drawing.Size(50, 50)
        Me.Panel118.TabIndex = 5
        '
        'Panel119
        '
        Me.Panel119.Location = New System.Drawing.Point(0, 52)
        Me.Panel119.Name = "Panel119"
        Me.Panel119.Size = New System.Drawing.Size(50, 50)
        Me.Panel119.TabIndex = 3
        '
        'Panel120
        '
        Me.Panel120.Location = New System.Drawing.Point(-51, 52)
        Me.Panel120.Name = "Panel120"
        Me.Panel120.Size = New System.Drawing.Size(50, 50)
        Me.Panel120.TabIndex = 4
        '
        'Panel121
        '
        Me.Panel121.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel121.Controls.Add(Me.Panel122)
        Me.Panel121.Controls.Add(Me.Panel123)
        Me.Panel121.Controls.Add(Me.Panel124)
        Me.Panel121.Location = New System.Drawing.Point(316, 113)
        Me.Panel121.Name = "Panel121"
        Me.Panel121.Size = New System.Drawing.Size(50, 50)
        Me.Panel121.TabIndex = 35
        '
        'Panel122
        '
        Me.Panel122.Location = New System.Drawing.Point(-100, 52)
        Me.Panel122.Name = "Panel122"
        Me.Panel122.Size = New System.Drawing.Size(50, 50)
        Me.Panel122.TabIndex = 5
        '
        'Panel123
        '
        Me.Panel123.Location = New System.Drawing.Point(0, 52)
        Me.Panel123.Name = "Panel123"
        Me.Panel123.Size = New System.Drawing.Size(50, 50)
        Me.Panel123.TabIndex = 3
        '
        'Panel124
        '
        Me.Panel124.Location = New System.Drawing.Point(-51, 52)
        Me.Panel124.Name = "Panel124"
        Me.Panel124.Size = New System.Drawing.Size(50, 50)
        Me.Panel124.TabIndex = 4
        '
        'Panel125
        '
        Me.Panel125.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel125.Controls.Add(Me.Panel126)
        Me.Panel125.Controls.Add(Me.Panel127)
        Me.Panel125.Controls.Add(Me.Panel128)
        Me.Panel125.Location = New System.Drawing.Point(429, 190)
        Me.Panel125.Name = "Panel125"
        Me.Panel125.Size = New System.Drawing.Size(50, 50)
        Me.Panel125.TabIndex = 36
        '
        'Panel126
        '
        Me.Panel126.Location = New System.Drawing.Point(-100, 53)
        Me.Panel126.Name = "Panel126"
        Me.Panel126.Size = New System.Drawing.Size(50, 50)
        Me.Panel126.TabIndex = 11
        '
        'Panel127
        '
        Me.Panel127.Location = New System.Drawing.Point(0, 53)
        Me.Panel127.Name = "Panel127"
        Me.Panel127.Size = New System.Drawing.Size(50, 50)
        Me.Panel127.TabIndex = 9
        '
        'Panel128
        '
        Me.Panel128.Location = New System.Drawing.Point(-51, 53)
        Me.Panel128.Name = "Panel128"
        Me.Panel128.Size = New System.Drawing.Size(50, 50)
        Me.Panel128.TabIndex = 10
        '
        'Panel129
        '
        Me.Panel129.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel129.Controls.Add(Me.Panel130)
        Me.Panel129.Controls.Add(Me.Panel131)
        Me.Panel129.Controls.Add(Me.Panel132)
        Me.Panel129.Location = New System.Drawing.Point(373, 144)
        Me.Panel129.Name = "Panel129"
        Me.Panel129.Size = New System.Drawing.Size(50, 50)
        Me.Panel129.TabIndex = 34
        '
        'Panel130
        '
        Me.Panel130.Location = New System.Drawing.Point(-100, 52)
        Me.Panel130.Name = "Panel130"
        Me.Panel130.Size = New System.Drawing.Size(50, 50)
        Me.Panel130.TabIndex = 5
        '
        'Panel131
        '
        Me.Panel131.Location = New System.Drawing.Point(0, 52)
        Me.Panel131.Name = "Panel131"
        Me.Panel131.Size = New System.Drawing.Size(50, 50)
        Me.Panel131.TabIndex = 3
        '
        'Panel132
        '
        Me.Panel132.Location = New System.Drawing.Point(-51, 52)
        Me.Panel132.Name = "Panel132"
        Me.Panel132.Size = New System.Drawing.Size(50, 50)
        Me.Panel132.TabIndex = 4
        '
        'Panel133
        '
        Me.Panel133.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel133.Controls.Add(Me.Panel134)
        Me.Panel133.Controls.Add(Me.Panel135)
        Me.Panel133.Controls.Add(Me.Panel136)
        Me.Panel133.Location = New System.Drawing.Point(373, 643)
        Me.Panel133.Name = "Panel133"
        Me.Panel133.Size = New System.Drawing.Size(50, 50)
        Me.Panel133.TabIndex = 21
        '
        'Panel134
        '
        Me.Panel134.Location = New System.Drawing.Point(-100, 53)
        Me.Panel134.Name = "Panel134"
        Me.Panel134.Size = New System.Drawing.Size(50, 50)
        Me.Panel134.TabIndex = 11
        '
        'Panel135
        '
        Me.Panel135.Location = New System.Drawing.Point(0, 53)
        Me.Panel135.Name = "Panel135"
        Me.Panel135.Size = New System.Drawing.Size(50, 50)
        Me.Panel135.TabIndex = 9
        '
        'Panel136
        '
        Me.Panel136.Location = New System.Drawing.Point(-51, 53)
        Me.Panel136.Name = "Panel136"
        Me.Panel136.Size = New System.Drawing.Size(50, 50)
        Me.Panel136.TabIndex = 10
        '
        'Panel137
        '
        Me.Panel137.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel137.Location = New System.Drawing.Point(214, 643)
        Me.Panel137.Name = "Panel137"
        Me.Panel137.Size = New System.Drawing.Size(50, 50)
        Me.Panel137.TabIndex = 22
        '
        'Panel138
        '
        Me.Panel138.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel138.Controls.Add(Me.Panel139)
        Me.Panel138.Controls.Add(Me.Panel140)
        Me.Panel138.Controls.Add(Me.Panel141)
        Me.Panel138.Location = New System.Drawing.Point(373, 591)
        Me.Panel138.Name = "Panel138"
        Me.Panel138.Size = New System.Drawing.Size(50, 50)
        Me.Panel138.TabIndex = 19
        '
        'Panel139
        '
        Me.Panel139.Location = New System.Drawing.Point(-100, 52)
        Me.Panel139.Name = "Panel139"
        Me.Panel139.Size = New System.Drawing.Size(50, 50)
        Me.Panel139.TabIndex = 5
        '
        'Panel140
        '
        Me.Panel140.Location = New System.Drawing.Point(0, 52)
        Me.Panel140.Name = "Panel140"
        Me.Panel140.Size = New System.Drawing.Size(50, 50)
        Me.Panel140.TabIndex = 3
        '
        'Panel141
        '
        Me.Panel141.Location = New System.Drawing.Point(-51, 52)
        Me.Panel141.Name = "Panel141"
        Me.Panel141.Size = New System.Drawing.Size(50, 50)
        Me.Panel141.TabIndex = 4
        '
        'Panel142
        '
        Me.Panel142.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel142.Location = New System.Drawing.Point(214, 591)
        Me.Panel142.Name = "Panel142"
        Me.Panel142.Size = New System.Drawing.Size(50, 50)
        Me.Panel142.TabIndex = 17
        '
        'Panel143
        '
        Me.Panel143.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel143.Controls.Add(Me.Panel144)
        Me.Panel143.Controls.Add(Me.Panel145)
        Me.Panel143.Controls.Add(Me.Panel146)
        Me.Panel143.Location = New System.Drawing.Point(320, 643)
        Me.Panel143.Name = "Panel143"
        Me.Panel143.Size = New System.Drawing.Size(50, 50)
        Me.Panel143.TabIndex = 18
        '
        'Panel144
        '
        Me.Panel144.Location = New System.Drawing.Point(-100, 53)
        Me.Panel144.Name = "Panel144"
        Me.Panel144.Size = New System.Drawing.Size(50, 50)
        Me.Panel144.TabIndex = 11
        '
        'Panel145
        '
        Me.Panel145.Location = New System.Drawing.Point(0, 53)
        Me.Panel145.Name = "Panel145"
        Me.Panel145.Size = New System.Drawing.Size(50, 50)
        Me.Panel145.TabIndex = 9
        '
        'Panel146
        '
        Me.Panel146.Location = New System.Drawing.Point(-51, 53)
        Me.Panel146.Name = "Panel146"
        Me.Panel146.Size = New System.Drawing.Size(50, 50)
        Me.Panel146.TabIndex = 10
        '
        'Panel147
        '
        Me.Panel147.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel147.Location = New System.Drawing.Point(266, 643)
        Me.Panel147.Name = "Panel147"
        Me.Panel147.Size = New System.Drawing.Size(50, 50)
        Me.Panel147.TabIndex = 20
        '
        'Panel148
        '
        Me.Panel148.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel148.Location = New System.Drawing.Point(266, 591)
        Me.Panel148.Name = "Panel148"
        Me.Panel148.Size = New System.Drawing.Size(50, 50)
        Me.Panel148.TabIndex = 16
        '
        'Panel149
        '
        Me.Panel149.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel149.Controls.Add(Me.Panel150)
        Me.Panel149.Controls.Add(Me.Panel151)
        Me.Panel149.Controls.Add(Me.Panel152)
        Me.Panel149.Location = New System.Drawing.Point(320, 591)
        Me.Panel149.Name = "Panel149"
        Me.Panel149.Size = New System.Drawing.Size(50, 50)
        Me.Panel149.TabIndex = 15
        '
        'Panel150
        '
        Me.Panel150.Location = New System.Drawing.Point(-100, 52)
        Me.Panel150.Name = "Panel150"
        Me.Panel150.Size = New System.Drawing.Size(50, 50)
        Me.Panel150.TabIndex = 5
        '
        'Panel151
        '
        Me.Panel151.Location = New System.Drawing.Point(0, 52)
        Me.Panel151.Name = "Panel151"
        Me.Panel151.Size = New System.Drawing.Size(50, 50)
        Me.Panel151.TabIndex = 3
        '
        'Panel152
        '
        Me.Panel152.Location = New System.Drawing.Point(-51, 52)
        Me.Panel152.Name = "Panel152"
        Me.Panel152.Size = New System.Drawing.Size(50, 50)
        Me.Panel152.TabIndex = 4
        '
        'Panel154
        '
        Me.Panel154.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel154.Location = New System.Drawing.Point(48, 421)
        Me.Panel154.Name = "Panel154"
        Me.Panel154.Size = New System.Drawing.Size(50, 50)
        Me.Panel154.TabIndex = 11
        '
        'Panel160
        '
        Me.Panel160.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel160.Location = New System.Drawing.Point(99, 421)
        Me.Panel160.Name = "Panel160"
        Me.Panel160.Size = New System.Drawing.Size(50, 50)
        Me.Panel160.TabIndex = 10
        '
        'Panel161
        '
        Me.Panel161.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel161.Controls.Add(Me.Panel162)
        Me.Panel161.Controls.Add(Me.Panel163)
        Me.Panel161.Controls.Add(Me.Panel164)
        Me.Panel161.Location = New System.Drawing.Point(150, 421)
        Me.Panel161.Name = "Panel161"
        Me.Panel161.Size = New System.Drawing.Size(50, 50)
        Me.Panel161.TabIndex = 9
        '
        'Panel162
        '
        Me.Panel162.Location = New System.Drawing.Point(-100, 52)
        Me.Panel162.Name = "Panel162"
        Me.Panel162.Size = New System.Drawing.Size(50, 50)
        Me.Panel162.TabIndex = 5
        '
        'Panel163
        '
        Me.Panel163.Location = New System.Drawing.Point(0, 52)
        Me.Panel163.Name = "Panel163"
        Me.Panel163.Size = New System.Drawing.Size(50, 50)
        Me.Panel163.TabIndex = 3
        '
        'Panel164
        '
        Me.Panel164.Location = New System.Drawing.Point(-51, 52)
        Me.Panel164.Name = "Panel164"
        Me.Panel164.Size = New System.Drawing.Size(50, 50)
        Me.Panel164.TabIndex = 4
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(880, 741)
        Me.Controls.Add(Me.Panel133)
        Me.Controls.Add(Me.Panel137)
        Me.Controls.Add(Me.Panel138)
        Me.Controls.Add(Me.Panel142)
        Me.Controls.Add(Me.Panel143)
        Me.Controls.Add(Me.Panel147)
        Me.Controls.Add(Me.Panel148)
        Me.Controls.Add(Me.Panel149)
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel29)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Panel154)
        Me.Controls.Add(Me.Panel160)
        Me.Controls.Add(Me.Panel161)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel113)
        Me.Controls.Add(Me.Panel73)
        Me.Controls.Add(Me.Panel117)
        Me.Controls.Add(Me.Panel121)
        Me.Controls.Add(Me.Panel77)
        Me.Controls.Add(Me.Panel125)
        Me.Controls.Add(Me.Panel53)
        Me.Controls.Add(Me.Panel129)
        Me.Controls.Add(Me.Panel81)
        Me.Controls.Add(Me.Panel49)
        Me.Controls.Add(Me.Panel85)
        Me.Controls.Add(Me.Panel57)
        Me.Controls.Add(Me.Panel89)
        Me.Controls.Add(Me.Panel45)
        Me.Controls.Add(Me.Panel93)
        Me.Controls.Add(Me.Panel61)
        Me.Controls.Add(Me.Panel97)
        Me.Controls.Add(Me.Panel65)
        Me.Controls.Add(Me.Panel101)
        Me.Controls.Add(Me.Panel41)
        Me.Controls.Add(Me.Panel105)
        Me.Controls.Add(Me.Panel69)
        Me.Controls.Add(Me.Panel109)
        Me.Controls.Add(Me.Panel33)
        Me.Controls.Add(Me.Panel37)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.Panel1.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.Panel41.ResumeLayout(False)
        Me.Panel45.ResumeLayout(False)
        Me.Panel49.ResumeLayout(False)
        Me.Panel53.ResumeLayout(False)
        Me.Panel57.ResumeLayout(False)
        Me.Panel61.ResumeLayout(False)
        Me.Panel65.ResumeLayout(False)
        Me.Panel69.ResumeLayout(False)
        Me.Panel73.ResumeLayout(False)
        Me.Panel77.ResumeLayout(False)
        Me.Panel81.ResumeLayout(False)
        Me.Panel85.ResumeLayout(False)
        Me.Panel89.ResumeLayout(False)
        Me.Panel93.ResumeLayout(False)
        Me.Panel97.ResumeLayout(False)
        Me.Panel101.ResumeLayout(False)
        Me.Panel105.ResumeLayout(False)
        Me.Panel109.ResumeLayout(False)
        Me.Panel113.ResumeLayout(False)
        Me.Panel117.ResumeLayout(False)
        Me.Panel121.ResumeLayout(False)
        Me.Panel125.ResumeLayout(False)
        Me.Panel129.ResumeLayout(False)
        Me.Panel133.ResumeLayout(False)
        Me.Panel138.ResumeLayout(False)
        Me.Panel143.ResumeLayout(False)
        Me.Panel149.ResumeLayout(False)
        Me.Panel161.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents Panel41 As System.Windows.Forms.Panel
    Friend WithEvents Panel42 As System.Windows.Forms.Panel
    Friend WithEvents Panel43 As System.Windows.Forms.Panel
    Friend WithEvents Panel44 As System.Windows.Forms.Panel
    Friend WithEvents Panel45 As System.Windows.Forms.Panel
    Friend WithEvents Panel46 As System.Windows.Forms.Panel
    Friend WithEvents Panel47 As System.Windows.Forms.Panel
    Friend WithEvents Panel48 As System.Windows.Forms.Panel
    Friend WithEvents Panel49 As System.Windows.Forms.Panel
    Friend WithEvents Panel50 As System.Windows.Forms.Panel
    Friend WithEvents Panel51 As System.Windows.Forms.Panel
    Friend WithEvents Panel52 As System.Windows.Forms.Panel
    Friend WithEvents Panel53 As System.Windows.Forms.Panel
    Friend WithEvents Panel54 As System.Windows.Forms.Panel
    Friend WithEvents Panel55 As System.Windows.Forms.Panel
    Friend WithEvents Panel56 As System.Windows.Forms.Panel
    Friend WithEvents Panel57 As System.Windows.Forms.Panel
    Friend WithEvents Panel58 As System.Windows.Forms.Panel
    Friend WithEvents Panel59 As System.Windows.Forms.Panel
    Friend WithEvents Panel60 As System.Windows.Forms.Panel
    Friend WithEvents Panel61 As System.Windows.Forms.Panel
    Friend WithEvents Panel62 As System.Windows.Forms.Panel
    Friend WithEvents Panel63 As System.Windows.Forms.Panel
    Friend WithEvents Panel64 As System.Windows.Forms.Panel
    Friend WithEvents Panel65 As System.Windows.Forms.Panel
    Friend WithEvents Panel66 As System.Windows.Forms.Panel
    Friend WithEvents Panel67 As System.Windows.Forms.Panel
    Friend WithEvents Panel68 As System.Windows.Forms.Panel
    Friend WithEvents Panel69 As System.Windows.Forms.Panel
    Friend WithEvents Panel70 As System.Windows.Forms.Panel
    Friend WithEvents Panel71 As System.Windows.Forms.Panel
    Friend WithEvents Panel72 As System.Windows.Forms.Panel
    Friend WithEvents Panel73 As System.Windows.Forms.Panel
    Friend WithEvents Panel74 As System.Windows.Forms.Panel
    Friend WithEvents Panel75 As System.Windows.Forms.Panel
    Friend WithEvents Panel76 As System.Windows.Forms.Panel
    Friend WithEvents Panel77 As System.Windows.Forms.Panel
    Friend WithEvents Panel78 As System.Windows.Forms.Panel
    Friend WithEvents Panel79 As System.Windows.Forms.Panel
    Friend WithEvents Panel80 As System.Windows.Forms.Panel
    Friend WithEvents Panel81 As System.Windows.Forms.Panel
    Friend WithEvents Panel82 As System.Windows.Forms.Panel
    Friend WithEvents Panel83 As System.Windows.Forms.Panel
    Friend WithEvents Panel84 As System.Windows.Forms.Panel
    Friend WithEvents Panel85 As System.Windows.Forms.Panel
    Friend WithEvents Panel86 As System.Windows.Forms.Panel
    Friend WithEvents Panel87 As System.Windows.Forms.Panel
    Friend WithEvents Panel88 As System.Windows.Forms.Panel
    Friend WithEvents Panel89 As System.Windows.Forms.Panel
    Friend WithEvents Panel90 As System.Windows.Forms.Panel
    Friend WithEvents Panel91 As System.Windows.Forms.Panel
    Friend WithEvents Panel92 As System.Windows.Forms.Panel
    Friend WithEvents Panel93 As System.Windows.Forms.Panel
    Friend WithEvents Panel94 As System.Windows.Forms.Panel
    Friend WithEvents Panel95 As System.Windows.Forms.Panel
    Friend WithEvents Panel96 As System.Windows.Forms.Panel
    Friend WithEvents Panel97 As System.Windows.Forms.Panel
    Friend WithEvents Panel98 As System.Windows.Forms.Panel
    Friend WithEvents Panel99 As System.Windows.Forms.Panel
    Friend WithEvents Panel100 As System.Windows.Forms.Panel
    Friend WithEvents Panel101 As System.Windows.Forms.Panel
    Friend WithEvents Panel102 As System.Windows.Forms.Panel
    Friend WithEvents Panel103 As System.Windows.Forms.Panel
    Friend WithEvents Panel104 As System.Windows.Forms.Panel
    Friend WithEvents Panel105 As System.Windows.Forms.Panel
    Friend WithEvents Panel106 As System.Windows.Forms.Panel
    Friend WithEvents Panel107 As System.Windows.Forms.Panel
    Friend WithEvents Panel108 As System.Windows.Forms.Panel
    Friend WithEvents Panel109 As System.Windows.Forms.Panel
    Friend WithEvents Panel110 As System.Windows.Forms.Panel
    Friend WithEvents Panel111 As System.Windows.Forms.Panel
    Friend WithEvents Panel112 As System.Windows.Forms.Panel
    Friend WithEvents Panel113 As System.Windows.Forms.Panel
    Friend WithEvents Panel114 As System.Windows.Forms.Panel
    Friend WithEvents Panel115 As System.Windows.Forms.Panel
    Friend WithEvents Panel116 As System.Windows.Forms.Panel
    Friend WithEvents Panel117 As System.Windows.Forms.Panel
    Friend WithEvents Panel118 As System.Windows.Forms.Panel
    Friend WithEvents Panel119 As System.Windows.Forms.Panel
    Friend WithEvents Panel120 As System.Windows.Forms.Panel
    Friend WithEvents Panel121 As System.Windows.Forms.Panel
    Friend WithEvents Panel122 As System.Windows.Forms.Panel
    Friend WithEvents Panel123 As System.Windows.Forms.Panel
    Friend WithEvents Panel124 As System.Windows.Forms.Panel
    Friend WithEvents Panel125 As System.Windows.Forms.Panel
    Friend WithEvents Panel126 As System.Windows.Forms.Panel
    Friend WithEvents Panel127 As System.Windows.Forms.Panel
    Friend WithEvents Panel128 As System.Windows.Forms.Panel
    Friend WithEvents Panel129 As System.Windows.Forms.Panel
    Friend WithEvents Panel130 As System.Windows.Forms.Panel
    Friend WithEvents Panel131 As System.Windows.Forms.Panel
    Friend WithEvents Panel132 As System.Windows.Forms.Panel
    Friend WithEvents Panel133 As System.Windows.Forms.Panel
    Friend WithEvents Panel134 As System.Windows.Forms.Panel
    Friend WithEvents Panel135 As System.Windows.Forms.Panel
    Friend WithEvents Panel136 As System.Windows.Forms.Panel
    Friend WithEvents Panel137 As System.Windows.Forms.Panel
    Friend WithEvents Panel138 As System.Windows.Forms.Panel
    Friend WithEvents Panel139 As System.Windows.Forms.Panel
    Friend WithEvents Panel140 As System.Windows.Forms.Panel
    Friend WithEvents Panel141 As System.Windows.Forms.Panel
    Friend WithEvents Panel142 As System.Windows.Forms.Panel
    Friend WithEvents Panel143 As System.Windows.Forms.Panel
    Friend WithEvents Panel144 As System.Windows.Forms.Panel
    Friend WithEvents Panel145 As System.Windows.Forms.Panel
    Friend WithEvents Panel146 As System.Windows.Forms.Panel
    Friend WithEvents Panel147 As System.Windows.Forms.Panel
    Friend WithEvents Panel148 As System.Windows.Forms.Panel
    Friend WithEvents Panel149 As System.Windows.Forms.Panel
    Friend WithEvents Panel150 As System.Windows.Forms.Panel
    Friend WithEvents Panel151 As System.Windows.Forms.Panel
    Friend WithEvents Panel152 As System.Windows.Forms.Panel
    Friend WithEvents Panel154 As System.Windows.Forms.Panel
    Friend WithEvents Panel160 As System.Windows.Forms.Panel
    Friend WithEvents Panel161 As System.Windows.Forms.Panel
    Friend WithEvents Panel162 As System.Windows.Forms.Panel
    Friend WithEvents Panel163 As System.Windows.Forms.Panel
    Friend WithEvents Panel164 As System.Windows.Forms.Panel

End Class
