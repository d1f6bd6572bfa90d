Partial Class vsarashi
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(vsarashi))
        Me.point = New System.Windows.Forms.Label
        Me.go1 = New System.Windows.Forms.Timer(Me.components)
        Me.mato1 = New System.Windows.Forms.Label
        Me.mato2 = New System.Windows.Forms.Label
        Me.mato3 = New System.Windows.Forms.Label
        Me.mato4 = New System.Windows.Forms.Label
        Me.mato5 = New System.Windows.Forms.Label
        Me.mato6 = New System.Windows.Forms.Label
        Me.mato7 = New System.Windows.Forms.Label
        Me.mato8 = New System.Windows.Forms.Label
        Me.mato9 = New System.Windows.Forms.Label
        Me.mato10 = New System.Windows.Forms.Label
        Me.mato11 = New System.Windows.Forms.Label
        Me.mato12 = New System.Windows.Forms.Label
        Me.mato13 = New System.Windows.Forms.Label
        Me.mato14 = New System.Windows.Forms.Label
        Me.mato15 = New System.Windows.Forms.Label
        Me.mato16 = New System.Windows.Forms.Label
        Me.mato17 = New System.Windows.Forms.Label
        Me.mato18 = New System.Windows.Forms.Label
        Me.ten1 = New System.Windows.Forms.Label
        Me.ten2 = New System.Windows.Forms.Label
        Me.ten3 = New System.Windows.Forms.Label
        Me.ten4 = New System.Windows.Forms.Label
        Me.ten5 = New System.Windows.Forms.Label
        Me.ten6 = New System.Windows.Forms.Label
        Me.ten7 = New System.Windows.Forms.Label
        Me.ten8 = New System.Windows.Forms.Label
        Me.ten9 = New System.Windows.Forms.Label
        Me.ten10 = New System.Windows.Forms.Label
        Me.ten11 = New System.Windows.Forms.Label
        Me.ten12 = New System.Windows.Forms.Label
        Me.ten13 = New System.Windows.Forms.Label
        Me.ten14 = New System.Windows.Forms.Label
        Me.ten15 = New System.Windows.Forms.Label
        Me.ten16 = New System.Windows.Forms.Label
        Me.ten17 = New System.Windows.Forms.Label
        Me.ten18 = New System.Windows.Forms.Label
        Me.st = New System.Windows.Forms.Label
        Me.rten18 = New System.Windows.Forms.Label
        Me.rten17 = New System.Windows.Forms.Label
        Me.rten16 = New System.Windows.Forms.Label
        Me.rten15 = New System.Windows.Forms.Label
        Me.rten14 = New System.Windows.Forms.Label
        Me.rten13 = New System.Windows.Forms.Label
        Me.rten12 = New System.Windows.Forms.Label
        Me.rten11 = New System.Windows.Forms.Label
        Me.rten10 = New System.Windows.Forms.Label
        Me.rten9 = New System.Windows.Forms.Label
        Me.rten8 = New System.Windows.Forms.Label
        Me.rten7 = New System.Windows.Forms.Label
        Me.rten6 = New System.Windows.Forms.Label
        Me.rten5 = New System.Windows.Forms.Label
        Me.rten4 = New System.Windows.Forms.Label
        Me.rten3 = New System.Windows.Forms.Label
        Me.rten2 = New System.Windows.Forms.Label
        Me.rten1 = New System.Windows.Forms.Label
        Me.rpoint = New System.Windows.Forms.Label
        Me.ido = New System.Windows.Forms.Timer(Me.components)
        Me.rou = New System.Windows.Forms.Label
        Me.pat1 = New System.Windows.Forms.Timer(Me.components)
        Me.rou1 = New System.Windows.Forms.Label
        Me.rou2 = New System.Windows.Forms.Label
        Me.rou3 = New System.Windows.Forms.Label
        Me.rou4 = New System.Windows.Forms.Label
        Me.rou5 = New System.Windows.Forms.Label
        Me.pa = New System.Windows.Forms.Label
        Me.pat2 = New System.Windows.Forms.Timer(Me.components)
        Me.round1 = New System.Windows.Forms.Label
        Me.round2 = New System.Windows.Forms.Label
        Me.round3 = New System.Windows.Forms.Label
        Me.round4 = New System.Windows.Forms.Label
        Me.round5 = New System.Windows.Forms.Label
        Me.total2 = New System.Windows.Forms.Label
        Me.total1 = New System.Windows.Forms.Label
        Me.go2 = New System.Windows.Forms.Timer(Me.components)
        Me.go3 = New System.Windows.Forms.Timer(Me.components)
        Me.hoko = New System.Windows.Forms.Label
        Me.total3 = New System.Windows.Forms.Label
        Me.last = New System.Windows.Forms.Timer(Me.components)
        Me.last2 = New System.Windows.Forms.Timer(Me.components)
        Me.re = New System.Windows.Forms.Label
        Me.n1 = New System.Windows.Forms.Label
        Me.n2 = New System.Windows.Forms.Label
        Me.n3 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.setu = New System.Windows.Forms.Label
        Me.yonde = New System.Windows.Forms.Label
        Me.pd5 = New System.Windows.Forms.PictureBox
        Me.pd4 = New System.Windows.Forms.PictureBox
        Me.pd3 = New System.Windows.Forms.PictureBox
        Me.pd2 = New System.Windows.Forms.PictureBox
        Me.pd1 = New System.Windows.Forms.PictureBox
        Me.p3 = New System.Windows.Forms.PictureBox
        Me.p2 = New System.Windows.Forms.PictureBox
        Me.p1 = New System.Windows.Forms.PictureBox
        Me.bo3 = New System.Windows.Forms.PictureBox
        Me.bo2 = New System.Windows.Forms.PictureBox
        Me.bo1 = New System.Windows.Forms.PictureBox
        CType(Me.pd5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pd4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pd3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pd2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pd1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'point
        '
        Me.point.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.point.Location = New System.Drawing.Point(857, 388)
        Me.point.Name = "point"
        Me.point.Size = New System.Drawing.Size(47, 27)
        Me.point.TabIndex = 3
        Me.point.Visible = False
        '
        'go1
        '
        Me.go1.Interval = 30
        '
        'mato1
        '
        Me.mato1.BackColor = System.Drawing.Color.Silver
        Me.mato1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mato1.Location = New System.Drawing.Point(31, 65)
        Me.mato1.Name = "mato1"
        Me.mato1.Size = New System.Drawing.Size(20, 40)
        Me.mato1.TabIndex = 4
        Me.mato1.Tag = "1"
        Me.mato1.Visible = False
        '
        'mato2
        '
        Me.mato2.BackColor = System.Drawing.Color.Silver
        Me.mato2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mato2.Location = New System.Drawing.Point(66, 65)
        Me.mato2.Name = "mato2"
        Me.mato2.Size = New System.Drawing.Size(20, 40)
        Me.mato2.TabIndex = 5
        Me.mato2.Tag = "1"
        Me.mato2.Visible = False
        '
        'mato3
        '
        Me.mato3.BackColor = System.Drawing.Color.Silver
        Me.mato3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mato3.Location = New System.Drawing.Point(101, 65)
        Me.mato3.Name = "mato3"
        Me.mato3.Size = New System.Drawing.Size(20, 40)
        Me.mato3.TabIndex = 6
        Me.mato3.Tag = "1"
        Me.mato3.Visible = False
        '
        'mato4
        '
        Me.mato4.BackColor = System.Drawing.Color.Silver
        Me.mato4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mato4.Location = New System.Drawing.Point(136, 65)
        Me.mato4.Name = "mato4"
        Me.mato4.Size = New System.Drawing.Size(20, 40)
        Me.mato4.TabIndex = 7
        Me.mato4.Tag = "1"
        Me.mato4.Visible = False
        '
        'mato5
        '
        Me.mato5.BackColor = System.Drawing.Color.Silver
        Me.mato5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mato5.Location = New System.Drawing.Point(171, 65)
        Me.mato5.Name = "mato5"
        Me.mato5.Size = New System.Drawing.Size(20, 40)
        Me.mato5.TabIndex = 8
        Me.mato5.Tag = "1"
        Me.mato5.Visible = False
        '
        'mato6
        '
        Me.mato6.BackColor = System.Drawing.Color.Silver
        Me.mato6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mato6.Location = New System.Drawing.Point(206, 65)
        Me.mato6.Name = "mato6"
        Me.mato6.Size = New System.Drawing.Size(20, 40)
        Me.mato6.TabIndex = 9
        Me.mato6.Tag = "1"
        Me.mato6.Visible = False
        '
        'mato7
        '
        Me.mato7.BackColor = System.Drawing.Color.Silver
        Me.mato7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mato7.Location = New System.Drawing.Point(31, 132)
        Me.mato7.Name = "mato7"
        Me.mato7.Size = New System.Drawing.Size(20, 40)
        Me.mato7.TabIndex = 10
        Me.mato7.Tag = "1"
        Me.mato7.Visible = False
        '
        'mato8
        '
        Me.mato8.BackColor = System.Drawing.Color.Silver
        Me.mato8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mato8.Location = New System.Drawing.Point(66, 132)
        Me.mato8.Name = "mato8"
        Me.mato8.Size = New System.Drawing.Size(20, 40)
        Me.mato8.TabIndex = 11
        Me.mato8.Tag = "1"
        Me.mato8.Visible = False
        '
        'mato9
        '
        Me.mato9.BackColor = System.Drawing.Color.Silver
        Me.mato9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mato9.Location = New System.Drawing.Point(101, 132)
        Me.mato9.Name = "mato9"
        Me.mato9.Size = New System.Drawing.Size(20, 40)
        Me.mato9.TabIndex = 12
        Me.mato9.Tag = "1"
        Me.mato9.Visible = False
        '
        'mato10
        '
        Me.mato10.BackColor = System.Drawing.Color.Silver
        Me.mato10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mato10.Location = New System.Drawing.Point(136, 132)
        Me.mato10.Name = "mato10"
        Me.mato10.Size = New System.Drawing.Size(20, 40)
        Me.mato10.TabIndex = 13
        Me.mato10.Tag = "1"
        Me.mato10.Visible = False
        '
        'mato11
        '
        Me.mato11.BackColor = System.Drawing.Color.Silver
        Me.mato11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mato11.Location = New System.Drawing.Point(171, 132)
        Me.mato11.Name = "mato11"
        Me.mato11.Size = New System.Drawing.Size(20, 40)
        Me.mato11.TabIndex = 14
        Me.mato11.Tag = "1"
        Me.mato11.Visible = False
        '
        'mato12
        '
        Me.mato12.BackColor = System.Drawing.Color.Silver
        Me.mato12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mato12.Location = New System.Drawing.Point(206, 132)
        Me.mato12.Name = "mato12"
        Me.mato12.Size = New System.Drawing.Size(20, 40)
        Me.mato12.TabIndex = 15
        Me.mato12.Tag = "1"
        Me.mato12.Visible = False
        '
        'mato13
        '
        Me.mato13.BackColor = System.Drawing.Color.Silver
        Me.mato13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mato13.Location = New System.Drawing.Point(31, 199)
        Me.mato13.Name = "mato13"
        Me.mato13.Size = New System.Drawing.Size(20, 40)
        Me.mato13.TabIndex = 16
        Me.mato13.Tag = "1"
        Me.mato13.Visible = False
        '
        'mato14
        '
        Me.mato14.BackColor = System.Drawing.Color.Silver
        Me.mato14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mato14.Location = New System.Drawing.Point(66, 199)
        Me.mato14.Name = "mato14"
        Me.mato14.Size = New System.Drawing.Size(20, 40)
        Me.mato14.TabIndex = 17
        Me.mato14.Tag = "1"
        Me.mato14.Visible = False
        '
        'mato15
        '
        Me.mato15.BackColor = System.Drawing.Color.Silver
        Me.mato15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mato15.Location = New System.Drawing.Point(101, 199)
        Me.mato15.Name = "mato15"
        Me.mato15.Size = New System.Drawing.Size(20, 40)
        Me.mato15.TabIndex = 18
        Me.mato15.Tag = "1"
        Me.mato15.Visible = False
        '
        'mato16
        '
        Me.mato16.BackColor = System.Drawing.Color.Silver
        Me.mato16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mato16.Location = New System.Drawing.Point(136, 199)
        Me.mato16.Name = "mato16"
        Me.mato16.Size = New System.Drawing.Size(20, 40)
        Me.mato16.TabIndex = 19
        Me.mato16.Tag = "1"
        Me.mato16.Visible = False
        '
        'mato17
        '
        Me.mato17.BackColor = System.Drawing.Color.Silver
        Me.mato17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mato17.Location = New System.Drawing.Point(171, 199)
        Me.mato17.Name = "mato17"
        Me.mato17.Size = New System.Drawing.Size(20, 40)
        Me.mato17.TabIndex = 20
        Me.mato17.Tag = "1"
        Me.mato17.Visible = False
        '
        'mato18
        '
        Me.mato18.BackColor = System.Drawing.Color.Silver
        Me.mato18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mato18.Location = New System.Drawing.Point(206, 199)
        Me.mato18.Name = "mato18"
        Me.mato18.Size = New System.Drawing.Size(20, 40)
        Me.mato18.TabIndex = 21
        Me.mato18.Tag = "1"
        Me.mato18.Visible = False
        '
        'ten1
        '
        Me.ten1.BackColor = System.Drawing.Color.White
        Me.ten1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ten1.Location = New System.Drawing.Point(280, 458)
        Me.ten1.Name = "ten1"
        Me.ten1.Size = New System.Drawing.Size(20, 20)
        Me.ten1.TabIndex = 22
        Me.ten1.Visible = False
        '
        'ten2
        '
        Me.ten2.BackColor = System.Drawing.Color.White
        Me.ten2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ten2.Location = New System.Drawing.Point(306, 458)
        Me.ten2.Name = "ten2"
        Me.ten2.Size = New System.Drawing.Size(20, 20)
        Me.ten2.TabIndex = 23
        Me.ten2.Visible = False
        '
        'ten3
        '
        Me.ten3.BackColor = System.Drawing.Color.White
        Me.ten3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ten3.Location = New System.Drawing.Point(332, 458)
        Me.ten3.Name = "ten3"
        Me.ten3.Size = New System.Drawing.Size(20, 20)
        Me.ten3.TabIndex = 24
        Me.ten3.Visible = False
        '
        'ten4
        '
        Me.ten4.BackColor = System.Drawing.Color.White
        Me.ten4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ten4.Location = New System.Drawing.Point(358, 458)
        Me.ten4.Name = "ten4"
        Me.ten4.Size = New System.Drawing.Size(20, 20)
        Me.ten4.TabIndex = 25
        Me.ten4.Visible = False
        '
        'ten5
        '
        Me.ten5.BackColor = System.Drawing.Color.White
        Me.ten5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ten5.Location = New System.Drawing.Point(384, 458)
        Me.ten5.Name = "ten5"
        Me.ten5.Size = New System.Drawing.Size(20, 20)
        Me.ten5.TabIndex = 26
        Me.ten5.Visible = False
        '
        'ten6
        '
        Me.ten6.BackColor = System.Drawing.Color.White
        Me.ten6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ten6.Location = New System.Drawing.Point(410, 458)
        Me.ten6.Name = "ten6"
        Me.ten6.Size = New System.Drawing.Size(20, 20)
        Me.ten6.TabIndex = 27
        Me.ten6.Visible = False
        '
        'ten7
        '
        Me.ten7.BackColor = System.Drawing.Color.White
        Me.ten7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ten7.Location = New System.Drawing.Point(436, 458)
        Me.ten7.Name = "ten7"
        Me.ten7.Size = New System.Drawing.Size(20, 20)
        Me.ten7.TabIndex = 28
        Me.ten7.Visible = False
        '
        'ten8
        '
        Me.ten8.BackColor = System.Drawing.Color.White
        Me.ten8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ten8.Location = New System.Drawing.Point(463, 458)
        Me.ten8.Name = "ten8"
        Me.ten8.Size = New System.Drawing.Size(20, 20)
        Me.ten8.TabIndex = 29
        Me.ten8.Visible = False
        '
        'ten9
        '
        Me.ten9.BackColor = System.Drawing.Color.White
        Me.ten9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ten9.Location = New System.Drawing.Point(489, 458)
        Me.ten9.Name = "ten9"
        Me.ten9.Size = New System.Drawing.Size(20, 20)
        Me.ten9.TabIndex = 30
        Me.ten9.Visible = False
        '
        'ten10
        '
        Me.ten10.BackColor = System.Drawing.Color.White
        Me.ten10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ten10.Location = New System.Drawing.Point(515, 458)
        Me.ten10.Name = "ten10"
        Me.ten10.Size = New System.Drawing.Size(20, 20)
        Me.ten10.TabIndex = 31
        Me.ten10.Visible = False
        '
        'ten11
        '
        Me.ten11.BackColor = System.Drawing.Color.White
        Me.ten11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ten11.Location = New System.Drawing.Point(541, 458)
        Me.ten11.Name = "ten11"
        Me.ten11.Size = New System.Drawing.Size(20, 20)
        Me.ten11.TabIndex = 32
        Me.ten11.Visible = False
        '
        'ten12
        '
        Me.ten12.BackColor = System.Drawing.Color.White
        Me.ten12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ten12.Location = New System.Drawing.Point(567, 458)
        Me.ten12.Name = "ten12"
        Me.ten12.Size = New System.Drawing.Size(20, 20)
        Me.ten12.TabIndex = 33
        Me.ten12.Visible = False
        '
        'ten13
        '
        Me.ten13.BackColor = System.Drawing.Color.White
        Me.ten13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ten13.Location = New System.Drawing.Point(593, 458)
        Me.ten13.Name = "ten13"
        Me.ten13.Size = New System.Drawing.Size(20, 20)
        Me.ten13.TabIndex = 34
        Me.ten13.Visible = False
        '
        'ten14
        '
        Me.ten14.BackColor = System.Drawing.Color.White
        Me.ten14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ten14.Location = New System.Drawing.Point(619, 458)
        Me.ten14.Name = "ten14"
        Me.ten14.Size = New System.Drawing.Size(20, 20)
        Me.ten14.TabIndex = 35
        Me.ten14.Visible = False
        '
        'ten15
        '
        Me.ten15.BackColor = System.Drawing.Color.White
        Me.ten15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ten15.Location = New System.Drawing.Point(645, 458)
        Me.ten15.Name = "ten15"
        Me.ten15.Size = New System.Drawing.Size(20, 20)
        Me.ten15.TabIndex = 36
        Me.ten15.Visible = False
        '
        'ten16
        '
        Me.ten16.BackColor = System.Drawing.Color.White
        Me.ten16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ten16.Location = New System.Drawing.Point(671, 458)
        Me.ten16.Name = "ten16"
        Me.ten16.Size = New System.Drawing.Size(20, 20)
        Me.ten16.TabIndex = 37
        Me.ten16.Visible = False
        '
        'ten17
        '
        Me.ten17.BackColor = System.Drawing.Color.White
        Me.ten17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ten17.Location = New System.Drawing.Point(696, 458)
        Me.ten17.Name = "ten17"
        Me.ten17.Size = New System.Drawing.Size(20, 20)
        Me.ten17.TabIndex = 38
        Me.ten17.Visible = False
        '
        'ten18
        '
        Me.ten18.BackColor = System.Drawing.Color.White
        Me.ten18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ten18.Location = New System.Drawing.Point(723, 458)
        Me.ten18.Name = "ten18"
        Me.ten18.Size = New System.Drawing.Size(20, 20)
        Me.ten18.TabIndex = 39
        Me.ten18.Visible = False
        '
        'st
        '
        Me.st.AutoSize = True
        Me.st.BackColor = System.Drawing.Color.Transparent
        Me.st.Cursor = System.Windows.Forms.Cursors.Hand
        Me.st.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.st.ForeColor = System.Drawing.Color.Blue
        Me.st.Location = New System.Drawing.Point(417, 325)
        Me.st.Name = "st"
        Me.st.Size = New System.Drawing.Size(73, 27)
        Me.st.TabIndex = 40
        Me.st.Text = "Start"
        '
        'rten18
        '
        Me.rten18.BackColor = System.Drawing.Color.White
        Me.rten18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rten18.Location = New System.Drawing.Point(723, 438)
        Me.rten18.Name = "rten18"
        Me.rten18.Size = New System.Drawing.Size(20, 20)
        Me.rten18.TabIndex = 58
        Me.rten18.Visible = False
        '
        'rten17
        '
        Me.rten17.BackColor = System.Drawing.Color.White
        Me.rten17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rten17.Location = New System.Drawing.Point(696, 438)
        Me.rten17.Name = "rten17"
        Me.rten17.Size = New System.Drawing.Size(20, 20)
        Me.rten17.TabIndex = 57
        Me.rten17.Visible = False
        '
        'rten16
        '
        Me.rten16.BackColor = System.Drawing.Color.White
        Me.rten16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rten16.Location = New System.Drawing.Point(671, 438)
        Me.rten16.Name = "rten16"
        Me.rten16.Size = New System.Drawing.Size(20, 20)
        Me.rten16.TabIndex = 56
        Me.rten16.Visible = False
        '
        'rten15
        '
        Me.rten15.BackColor = System.Drawing.Color.White
        Me.rten15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rten15.Location = New System.Drawing.Point(645, 438)
        Me.rten15.Name = "rten15"
        Me.rten15.Size = New System.Drawing.Size(20, 20)
        Me.rten15.TabIndex = 55
        Me.rten15.Visible = False
        '
        'rten14
        '
        Me.rten14.BackColor = System.Drawing.Color.White
        Me.rten14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rten14.Location = New System.Drawing.Point(619, 438)
        Me.rten14.Name = "rten14"
        Me.rten14.Size = New System.Drawing.Size(20, 20)
        Me.rten14.TabIndex = 54
        Me.rten14.Visible = False
        '
        'rten13
        '
        Me.rten13.BackColor = System.Drawing.Color.White
        Me.rten13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rten13.Location = New System.Drawing.Point(593, 438)
        Me.rten13.Name = "rten13"
        Me.rten13.Size = New System.Drawing.Size(20, 20)
        Me.rten13.TabIndex = 53
        Me.rten13.Visible = False
        '
        'rten12
        '
        Me.rten12.BackColor = System.Drawing.Color.White
        Me.rten12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rten12.Location = New System.Drawing.Point(567, 438)
        Me.rten12.Name = "rten12"
        Me.rten12.Size = New System.Drawing.Size(20, 20)
        Me.rten12.TabIndex = 52
        Me.rten12.Visible = False
        '
        'rten11
        '
        Me.rten11.BackColor = System.Drawing.Color.White
        Me.rten11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rten11.Location = New System.Drawing.Point(541, 438)
        Me.rten11.Name = "rten11"
        Me.rten11.Size = New System.Drawing.Size(20, 20)
        Me.rten11.TabIndex = 51
        Me.rten11.Visible = False
        '
        'rten10
        '
        Me.rten10.BackColor = System.Drawing.Color.White
        Me.rten10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rten10.Location = New System.Drawing.Point(508, 438)
        Me.rten10.Name = "rten10"
        Me.rten10.Size = New System.Drawing.Size(20, 20)
        Me.rten10.TabIndex = 50
        Me.rten10.Visible = False
        '
        'rten9
        '
        Me.rten9.BackColor = System.Drawing.Color.White
        Me.rten9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rten9.Location = New System.Drawing.Point(489, 438)
        Me.rten9.Name = "rten9"
        Me.rten9.Size = New System.Drawing.Size(20, 20)
        Me.rten9.TabIndex = 49
        Me.rten9.Visible = False
        '
        'rten8
        '
        Me.rten8.BackColor = System.Drawing.Color.White
        Me.rten8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rten8.Location = New System.Drawing.Point(463, 438)
        Me.rten8.Name = "rten8"
        Me.rten8.Size = New System.Drawing.Size(20, 20)
        Me.rten8.TabIndex = 48
        Me.rten8.Visible = False
        '
        'rten7
        '
        Me.rten7.BackColor = System.Drawing.Color.White
        Me.rten7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rten7.Location = New System.Drawing.Point(436, 438)
        Me.rten7.Name = "rten7"
        Me.rten7.Size = New System.Drawing.Size(20, 20)
        Me.rten7.TabIndex = 47
        Me.rten7.Visible = False
        '
        'rten6
        '
        Me.rten6.BackColor = System.Drawing.Color.White
        Me.rten6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rten6.Location = New System.Drawing.Point(410, 438)
        Me.rten6.Name = "rten6"
        Me.rten6.Size = New System.Drawing.Size(20, 20)
        Me.rten6.TabIndex = 46
        Me.rten6.Visible = False
        '
        'rten5
        '
        Me.rten5.BackColor = System.Drawing.Color.White
        Me.rten5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rten5.Location = New System.Drawing.Point(384, 438)
        Me.rten5.Name = "rten5"
        Me.rten5.Size = New System.Drawing.Size(20, 20)
        Me.rten5.TabIndex = 45
        Me.rten5.Visible = False
        '
        'rten4
        '
        Me.rten4.BackColor = System.Drawing.Color.White
        Me.rten4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rten4.Location = New System.Drawing.Point(358, 438)
        Me.rten4.Name = "rten4"
        Me.rten4.Size = New System.Drawing.Size(20, 20)
        Me.rten4.TabIndex = 44
        Me.rten4.Visible = False
        '
        'rten3
        '
        Me.rten3.BackColor = System.Drawing.Color.White
        Me.rten3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rten3.Location = New System.Drawing.Point(332, 438)
        Me.rten3.Name = "rten3"
        Me.rten3.Size = New System.Drawing.Size(20, 20)
        Me.rten3.TabIndex = 43
        Me.rten3.Visible = False
        '
        'rten2
        '
        Me.rten2.BackColor = System.Drawing.Color.White
        Me.rten2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rten2.Location = New System.Drawing.Point(306, 438)
        Me.rten2.Name = "rten2"
        Me.rten2.Size = New System.Drawing.Size(20, 20)
        Me.rten2.TabIndex = 42
        Me.rten2.Visible = False
        '
        'rten1
        '
        Me.rten1.BackColor = System.Drawing.Color.White
        Me.rten1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rten1.Location = New System.Drawing.Point(282, 438)
        Me.rten1.Name = "rten1"
        Me.rten1.Size = New System.Drawing.Size(20, 20)
        Me.rten1.TabIndex = 41
        Me.rten1.Visible = False
        '
        'rpoint
        '
        Me.rpoint.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rpoint.Location = New System.Drawing.Point(857, 426)
        Me.rpoint.Name = "rpoint"
        Me.rpoint.Size = New System.Drawing.Size(47, 27)
        Me.rpoint.TabIndex = 59
        Me.rpoint.Visible = False
        '
        'ido
        '
        Me.ido.Interval = 30
        '
        'rou
        '
        Me.rou.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rou.Location = New System.Drawing.Point(857, 500)
        Me.rou.Name = "rou"
        Me.rou.Size = New System.Drawing.Size(47, 27)
        Me.rou.TabIndex = 60
        Me.rou.Text = "1"
        Me.rou.Visible = False
        '
        'pat1
        '
        Me.pat1.Interval = 150
        '
        'rou1
        '
        Me.rou1.BackColor = System.Drawing.Color.Transparent
        Me.rou1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rou1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rou1.ForeColor = System.Drawing.Color.Blue
        Me.rou1.Location = New System.Drawing.Point(599, 604)
        Me.rou1.Name = "rou1"
        Me.rou1.Size = New System.Drawing.Size(47, 27)
        Me.rou1.TabIndex = 61
        Me.rou1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rou2
        '
        Me.rou2.BackColor = System.Drawing.Color.Transparent
        Me.rou2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rou2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rou2.ForeColor = System.Drawing.Color.Blue
        Me.rou2.Location = New System.Drawing.Point(661, 604)
        Me.rou2.Name = "rou2"
        Me.rou2.Size = New System.Drawing.Size(47, 27)
        Me.rou2.TabIndex = 62
        Me.rou2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rou3
        '
        Me.rou3.BackColor = System.Drawing.Color.Transparent
        Me.rou3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rou3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rou3.ForeColor = System.Drawing.Color.Blue
        Me.rou3.Location = New System.Drawing.Point(723, 605)
        Me.rou3.Name = "rou3"
        Me.rou3.Size = New System.Drawing.Size(47, 27)
        Me.rou3.TabIndex = 63
        Me.rou3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rou4
        '
        Me.rou4.BackColor = System.Drawing.Color.Transparent
        Me.rou4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rou4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rou4.ForeColor = System.Drawing.Color.Blue
        Me.rou4.Location = New System.Drawing.Point(785, 604)
        Me.rou4.Name = "rou4"
        Me.rou4.Size = New System.Drawing.Size(47, 27)
        Me.rou4.TabIndex = 64
        Me.rou4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rou5
        '
        Me.rou5.BackColor = System.Drawing.Color.Transparent
        Me.rou5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rou5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rou5.ForeColor = System.Drawing.Color.Blue
        Me.rou5.Location = New System.Drawing.Point(847, 604)
        Me.rou5.Name = "rou5"
        Me.rou5.Size = New System.Drawing.Size(47, 27)
        Me.rou5.TabIndex = 65
        Me.rou5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pa
        '
        Me.pa.AutoSize = True
        Me.pa.BackColor = System.Drawing.Color.Transparent
        Me.pa.Font = New System.Drawing.Font("MS UI Gothic", 48.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pa.ForeColor = System.Drawing.Color.Magenta
        Me.pa.Location = New System.Drawing.Point(173, 88)
        Me.pa.Name = "pa"
        Me.pa.Size = New System.Drawing.Size(561, 64)
        Me.pa.TabIndex = 66
        Me.pa.Text = "ＶＳ嵐　K・スナイパー"
        '
        'pat2
        '
        Me.pat2.Interval = 3000
        '
        'round1
        '
        Me.round1.AutoSize = True
        Me.round1.BackColor = System.Drawing.Color.Transparent
        Me.round1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.round1.ForeColor = System.Drawing.Color.BlueViolet
        Me.round1.Location = New System.Drawing.Point(596, 588)
        Me.round1.Name = "round1"
        Me.round1.Size = New System.Drawing.Size(64, 16)
        Me.round1.TabIndex = 67
        Me.round1.Text = "Round1"
        '
        'round2
        '
        Me.round2.AutoSize = True
        Me.round2.BackColor = System.Drawing.Color.Transparent
        Me.round2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.round2.ForeColor = System.Drawing.Color.BlueViolet
        Me.round2.Location = New System.Drawing.Point(658, 588)
        Me.round2.Name = "round2"
        Me.round2.Size = New System.Drawing.Size(64, 16)
        Me.round2.TabIndex = 68
        Me.round2.Text = "Round2"
        '
        'round3
        '
        Me.round3.AutoSize = True
        Me.round3.BackColor = System.Drawing.Color.Transparent
        Me.round3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.round3.ForeColor = System.Drawing.Color.BlueViolet
        Me.round3.Location = New System.Drawing.Point(720, 588)
        Me.round3.Name = "round3"
        Me.round3.Size = New System.Drawing.Size(64, 16)
        Me.round3.TabIndex = 69
        Me.round3.Text = "Round3"
        '
        'round4
        '
        Me.round4.AutoSize = True
        Me.round4.BackColor = System.Drawing.Color.Transparent
        Me.round4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.round4.ForeColor = System.Drawing.Color.BlueViolet
        Me.round4.Location = New System.Drawing.Point(782, 588)
        Me.round4.Name = "round4"
        Me.round4.Size = New System.Drawing.Size(64, 16)
        Me.round4.TabIndex = 70
        Me.round4.Text = "Round4"
        '
        'round5
        '
        Me.round5.AutoSize = True
        Me.round5.BackColor = System.Drawing.Color.Transparent
        Me.round5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.round5.ForeColor = System.Drawing.Color.BlueViolet
        Me.round5.Location = New System.Drawing.Point(844, 588)
        Me.round5.Name = "round5"
        Me.round5.Size = New System.Drawing.Size(64, 16)
        Me.round5.TabIndex = 71
        Me.round5.Text = "Round5"
        '
        'total2
        '
        Me.total2.BackColor = System.Drawing.Color.Transparent
        Me.total2.Font = New System.Drawing.Font("MS UI Gothic", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.total2.ForeColor = System.Drawing.Color.Blue
        Me.total2.Location = New System.Drawing.Point(399, 296)
        Me.total2.Name = "total2"
        Me.total2.Size = New System.Drawing.Size(109, 48)
        Me.total2.TabIndex = 72
        Me.total2.Text = "000"
        Me.total2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.total2.Visible = False
        '
        'total1
        '
        Me.total1.AutoSize = True
        Me.total1.BackColor = System.Drawing.Color.Transparent
        Me.total1.Font = New System.Drawing.Font("MS UI Gothic", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.total1.ForeColor = System.Drawing.Color.Crimson
        Me.total1.Location = New System.Drawing.Point(266, 296)
        Me.total1.Name = "total1"
        Me.total1.Size = New System.Drawing.Size(127, 48)
        Me.total1.TabIndex = 73
        Me.total1.Text = "Total"
        Me.total1.Visible = False
        '
        'go2
        '
        Me.go2.Interval = 30
        '
        'go3
        '
        Me.go3.Interval = 30
        '
        'hoko
        '
        Me.hoko.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hoko.Location = New System.Drawing.Point(857, 352)
        Me.hoko.Name = "hoko"
        Me.hoko.Size = New System.Drawing.Size(47, 27)
        Me.hoko.TabIndex = 74
        Me.hoko.Visible = False
        '
        'total3
        '
        Me.total3.AutoSize = True
        Me.total3.BackColor = System.Drawing.Color.Transparent
        Me.total3.Font = New System.Drawing.Font("MS UI Gothic", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.total3.ForeColor = System.Drawing.Color.Crimson
        Me.total3.Location = New System.Drawing.Point(514, 296)
        Me.total3.Name = "total3"
        Me.total3.Size = New System.Drawing.Size(130, 48)
        Me.total3.TabIndex = 75
        Me.total3.Text = "Point"
        Me.total3.Visible = False
        '
        'last
        '
        Me.last.Interval = 1500
        '
        'last2
        '
        Me.last2.Interval = 1000
        '
        're
        '
        Me.re.AutoSize = True
        Me.re.BackColor = System.Drawing.Color.Transparent
        Me.re.Cursor = System.Windows.Forms.Cursors.Hand
        Me.re.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.re.ForeColor = System.Drawing.Color.DarkViolet
        Me.re.Location = New System.Drawing.Point(412, 352)
        Me.re.Name = "re"
        Me.re.Size = New System.Drawing.Size(83, 27)
        Me.re.TabIndex = 76
        Me.re.Text = "Reset"
        Me.re.Visible = False
        '
        'n1
        '
        Me.n1.BackColor = System.Drawing.Color.Transparent
        Me.n1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n1.Location = New System.Drawing.Point(45, 509)
        Me.n1.Name = "n1"
        Me.n1.Size = New System.Drawing.Size(79, 24)
        Me.n1.TabIndex = 85
        Me.n1.Text = "ニノミヤくん"
        Me.n1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.n1.Visible = False
        '
        'n2
        '
        Me.n2.BackColor = System.Drawing.Color.Transparent
        Me.n2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n2.Location = New System.Drawing.Point(271, 509)
        Me.n2.Name = "n2"
        Me.n2.Size = New System.Drawing.Size(79, 24)
        Me.n2.TabIndex = 86
        Me.n2.Text = "ニノミヤくん"
        Me.n2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.n2.Visible = False
        '
        'n3
        '
        Me.n3.BackColor = System.Drawing.Color.Transparent
        Me.n3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n3.Location = New System.Drawing.Point(496, 510)
        Me.n3.Name = "n3"
        Me.n3.Size = New System.Drawing.Size(79, 24)
        Me.n3.TabIndex = 87
        Me.n3.Text = "ニノミヤくん"
        Me.n3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.n3.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel1.LinkColor = System.Drawing.Color.DarkViolet
        Me.LinkLabel1.Location = New System.Drawing.Point(363, 596)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(180, 21)
        Me.LinkLabel1.TabIndex = 88
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Simple Game Site"
        '
        'setu
        '
        Me.setu.BackColor = System.Drawing.Color.Transparent
        Me.setu.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.setu.ForeColor = System.Drawing.Color.Indigo
        Me.setu.Location = New System.Drawing.Point(162, 184)
        Me.setu.Name = "setu"
        Me.setu.Size = New System.Drawing.Size(583, 112)
        Me.setu.TabIndex = 89
        Me.setu.Text = "３つのボールをクリックして移動する缶を消します。赤缶２０ポイント、全部消すとパーフェクトで＋５０ポイントです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックしたボールの左右位置で飛ぶ方向が変わります。"
        Me.setu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'yonde
        '
        Me.yonde.AutoSize = True
        Me.yonde.BackColor = System.Drawing.Color.Transparent
        Me.yonde.Cursor = System.Windows.Forms.Cursors.Hand
        Me.yonde.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.yonde.ForeColor = System.Drawing.Color.MidnightBlue
        Me.yonde.Location = New System.Drawing.Point(413, 379)
        Me.yonde.Name = "yonde"
        Me.yonde.Size = New System.Drawing.Size(81, 19)
        Me.yonde.TabIndex = 326
        Me.yonde.Text = "読んでね"
        '
        'pd5
        '
        Me.pd5.BackgroundImage = My.Resources.Resources.saku
        Me.pd5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pd5.Location = New System.Drawing.Point(163, 590)
        Me.pd5.Name = "pd5"
        Me.pd5.Size = New System.Drawing.Size(27, 27)
        Me.pd5.TabIndex = 84
        Me.pd5.TabStop = False
        Me.pd5.Tag = "1"
        Me.pd5.Visible = False
        '
        'pd4
        '
        Me.pd4.BackgroundImage = My.Resources.Resources.oono
        Me.pd4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pd4.Location = New System.Drawing.Point(130, 588)
        Me.pd4.Name = "pd4"
        Me.pd4.Size = New System.Drawing.Size(27, 27)
        Me.pd4.TabIndex = 83
        Me.pd4.TabStop = False
        Me.pd4.Tag = "1"
        Me.pd4.Visible = False
        '
        'pd3
        '
        Me.pd3.BackgroundImage = My.Resources.Resources.nino
        Me.pd3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pd3.Location = New System.Drawing.Point(97, 588)
        Me.pd3.Name = "pd3"
        Me.pd3.Size = New System.Drawing.Size(27, 27)
        Me.pd3.TabIndex = 82
        Me.pd3.TabStop = False
        Me.pd3.Tag = "1"
        Me.pd3.Visible = False
        '
        'pd2
        '
        Me.pd2.BackgroundImage = My.Resources.Resources.matsu
        Me.pd2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pd2.Location = New System.Drawing.Point(64, 588)
        Me.pd2.Name = "pd2"
        Me.pd2.Size = New System.Drawing.Size(27, 27)
        Me.pd2.TabIndex = 81
        Me.pd2.TabStop = False
        Me.pd2.Tag = "1"
        Me.pd2.Visible = False
        '
        'pd1
        '
        Me.pd1.BackgroundImage = My.Resources.Resources.aeba
        Me.pd1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pd1.Location = New System.Drawing.Point(31, 588)
        Me.pd1.Name = "pd1"
        Me.pd1.Size = New System.Drawing.Size(27, 27)
        Me.pd1.TabIndex = 80
        Me.pd1.TabStop = False
        Me.pd1.Tag = "1"
        Me.pd1.Visible = False
        '
        'p3
        '
        Me.p3.BackColor = System.Drawing.Color.Transparent
        Me.p3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p3.Location = New System.Drawing.Point(576, 509)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(80, 75)
        Me.p3.TabIndex = 79
        Me.p3.TabStop = False
        Me.p3.Visible = False
        '
        'p2
        '
        Me.p2.BackColor = System.Drawing.Color.Transparent
        Me.p2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p2.Location = New System.Drawing.Point(350, 509)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(80, 75)
        Me.p2.TabIndex = 78
        Me.p2.TabStop = False
        Me.p2.Visible = False
        '
        'p1
        '
        Me.p1.BackColor = System.Drawing.Color.Transparent
        Me.p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p1.Location = New System.Drawing.Point(124, 509)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(80, 75)
        Me.p1.TabIndex = 77
        Me.p1.TabStop = False
        Me.p1.Visible = False
        '
        'bo3
        '
        Me.bo3.BackColor = System.Drawing.Color.Transparent
        Me.bo3.BackgroundImage = My.Resources.Resources.bo3
        Me.bo3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bo3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bo3.Location = New System.Drawing.Point(662, 500)
        Me.bo3.Name = "bo3"
        Me.bo3.Size = New System.Drawing.Size(35, 35)
        Me.bo3.TabIndex = 2
        Me.bo3.TabStop = False
        Me.bo3.Visible = False
        '
        'bo2
        '
        Me.bo2.BackColor = System.Drawing.Color.Transparent
        Me.bo2.BackgroundImage = My.Resources.Resources.bo3
        Me.bo2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bo2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bo2.Location = New System.Drawing.Point(436, 500)
        Me.bo2.Name = "bo2"
        Me.bo2.Size = New System.Drawing.Size(35, 35)
        Me.bo2.TabIndex = 1
        Me.bo2.TabStop = False
        Me.bo2.Visible = False
        '
        'bo1
        '
        Me.bo1.BackColor = System.Drawing.Color.Transparent
        Me.bo1.BackgroundImage = My.Resources.Resources.bo3
        Me.bo1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bo1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bo1.Location = New System.Drawing.Point(210, 500)
        Me.bo1.Name = "bo1"
        Me.bo1.Size = New System.Drawing.Size(35, 35)
        Me.bo1.TabIndex = 0
        Me.bo1.TabStop = False
        Me.bo1.Visible = False
        '
        'vsarashi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(906, 634)
        Me.Controls.Add(Me.yonde)
        Me.Controls.Add(Me.setu)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.n3)
        Me.Controls.Add(Me.n2)
        Me.Controls.Add(Me.n1)
        Me.Controls.Add(Me.pd5)
        Me.Controls.Add(Me.pd4)
        Me.Controls.Add(Me.pd3)
        Me.Controls.Add(Me.pd2)
        Me.Controls.Add(Me.pd1)
        Me.Controls.Add(Me.p3)
        Me.Controls.Add(Me.p2)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.re)
        Me.Controls.Add(Me.total3)
        Me.Controls.Add(Me.hoko)
        Me.Controls.Add(Me.total1)
        Me.Controls.Add(Me.total2)
        Me.Controls.Add(Me.round5)
        Me.Controls.Add(Me.round4)
        Me.Controls.Add(Me.round3)
        Me.Controls.Add(Me.round2)
        Me.Controls.Add(Me.round1)
        Me.Controls.Add(Me.pa)
        Me.Controls.Add(Me.rou5)
        Me.Controls.Add(Me.rou4)
        Me.Controls.Add(Me.rou3)
        Me.Controls.Add(Me.rou2)
        Me.Controls.Add(Me.rou1)
        Me.Controls.Add(Me.rou)
        Me.Controls.Add(Me.rpoint)
        Me.Controls.Add(Me.rten18)
        Me.Controls.Add(Me.rten17)
        Me.Controls.Add(Me.rten16)
        Me.Controls.Add(Me.rten15)
        Me.Controls.Add(Me.rten14)
        Me.Controls.Add(Me.rten13)
        Me.Controls.Add(Me.rten12)
        Me.Controls.Add(Me.rten11)
        Me.Controls.Add(Me.rten10)
        Me.Controls.Add(Me.rten9)
        Me.Controls.Add(Me.rten8)
        Me.Controls.Add(Me.rten7)
        Me.Controls.Add(Me.rten6)
        Me.Controls.Add(Me.rten5)
        Me.Controls.Add(Me.rten4)
        Me.Controls.Add(Me.rten3)
        Me.Controls.Add(Me.rten2)
        Me.Controls.Add(Me.rten1)
        Me.Controls.Add(Me.st)
        Me.Controls.Add(Me.ten18)
        Me.Controls.Add(Me.ten17)
        Me.Controls.Add(Me.ten16)
        Me.Controls.Add(Me.ten15)
        Me.Controls.Add(Me.ten14)
        Me.Controls.Add(Me.ten13)
        Me.Controls.Add(Me.ten12)
        Me.Controls.Add(Me.ten11)
        Me.Controls.Add(Me.ten10)
        Me.Controls.Add(Me.ten9)
        Me.Controls.Add(Me.ten8)
        Me.Controls.Add(Me.ten7)
        Me.Controls.Add(Me.ten6)
        Me.Controls.Add(Me.ten5)
        Me.Controls.Add(Me.ten4)
        Me.Controls.Add(Me.ten3)
        Me.Controls.Add(Me.ten2)
        Me.Controls.Add(Me.ten1)
        Me.Controls.Add(Me.mato18)
        Me.Controls.Add(Me.mato17)
        Me.Controls.Add(Me.mato16)
        Me.Controls.Add(Me.mato15)
        Me.Controls.Add(Me.mato14)
        Me.Controls.Add(Me.mato13)
        Me.Controls.Add(Me.mato12)
        Me.Controls.Add(Me.mato11)
        Me.Controls.Add(Me.mato10)
        Me.Controls.Add(Me.mato9)
        Me.Controls.Add(Me.mato8)
        Me.Controls.Add(Me.mato7)
        Me.Controls.Add(Me.mato6)
        Me.Controls.Add(Me.mato5)
        Me.Controls.Add(Me.mato4)
        Me.Controls.Add(Me.mato3)
        Me.Controls.Add(Me.mato2)
        Me.Controls.Add(Me.mato1)
        Me.Controls.Add(Me.point)
        Me.Controls.Add(Me.bo3)
        Me.Controls.Add(Me.bo2)
        Me.Controls.Add(Me.bo1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "vsarashi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "vsarashi"
        CType(Me.pd5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pd4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pd3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pd2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pd1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
