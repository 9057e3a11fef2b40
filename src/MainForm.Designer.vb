Partial Class MainForm
    Inherits System.Windows.Forms.Form

        Private components As System.ComponentModel.IContainer

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                If components IsNot Nothing Then
                    components.Dispose()
                End If
            End If
            MyBase.Dispose(disposing)
        End Sub

        Private Sub InitializeComponent()
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
            Me.label1 = New System.Windows.Forms.Label
            Me.panel1 = New System.Windows.Forms.Panel
            Me.a8 = New System.Windows.Forms.PictureBox
            Me.a7 = New System.Windows.Forms.PictureBox
            Me.a6 = New System.Windows.Forms.PictureBox
            Me.a5 = New System.Windows.Forms.PictureBox
            Me.a4 = New System.Windows.Forms.PictureBox
            Me.a3 = New System.Windows.Forms.PictureBox
            Me.a2 = New System.Windows.Forms.PictureBox
            Me.a1 = New System.Windows.Forms.PictureBox
            Me.panel2 = New System.Windows.Forms.Panel
            Me.b8 = New System.Windows.Forms.PictureBox
            Me.b7 = New System.Windows.Forms.PictureBox
            Me.b6 = New System.Windows.Forms.PictureBox
            Me.b5 = New System.Windows.Forms.PictureBox
            Me.b4 = New System.Windows.Forms.PictureBox
            Me.b3 = New System.Windows.Forms.PictureBox
            Me.b2 = New System.Windows.Forms.PictureBox
            Me.b1 = New System.Windows.Forms.PictureBox
            Me.button1 = New System.Windows.Forms.Button
            Me.button2 = New System.Windows.Forms.Button
            Me.pictureBox17 = New System.Windows.Forms.PictureBox
            Me.panel3 = New System.Windows.Forms.Panel
            Me.pictureBox0 = New System.Windows.Forms.PictureBox
            Me.pictureBox1 = New System.Windows.Forms.PictureBox
            Me.pictureBox2 = New System.Windows.Forms.PictureBox
            Me.pictureBox3 = New System.Windows.Forms.PictureBox
            Me.pictureBox4 = New System.Windows.Forms.PictureBox
            Me.pictureBox5 = New System.Windows.Forms.PictureBox
            Me.pictureBox6 = New System.Windows.Forms.PictureBox
            Me.pictureBox7 = New System.Windows.Forms.PictureBox
            Me.pictureBox8 = New System.Windows.Forms.PictureBox
            Me.label2 = New System.Windows.Forms.Label
            Me.label3 = New System.Windows.Forms.Label
            Me.panel1.SuspendLayout()
            Me.panel2.SuspendLayout()
            Me.panel3.SuspendLayout()
            Me.SuspendLayout()
            '
            'label1
            '
            Me.label1.Location = New System.Drawing.Point(12, -2)
            Me.label1.Name = "label1"
            Me.label1.Size = New System.Drawing.Size(158, 23)
            Me.label1.Text = "Click on picture to change wire"
            '
            'panel1
            '
            Me.panel1.Controls.Add(Me.a8)
            Me.panel1.Controls.Add(Me.a7)
            Me.panel1.Controls.Add(Me.a6)
            Me.panel1.Controls.Add(Me.a5)
            Me.panel1.Controls.Add(Me.a4)
            Me.panel1.Controls.Add(Me.a3)
            Me.panel1.Controls.Add(Me.a2)
            Me.panel1.Controls.Add(Me.a1)
            Me.panel1.Location = New System.Drawing.Point(12, 45)
            Me.panel1.Name = "panel1"
            Me.panel1.Size = New System.Drawing.Size(209, 34)
            '
            'a8
            '
            Me.a8.Location = New System.Drawing.Point(181, 4)
            Me.a8.Name = "a8"
            Me.a8.Size = New System.Drawing.Size(21, 22)
            Me.a8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            AddHandler Me.a8.Click, AddressOf Me.A8Click
            '
            'a7
            '
            Me.a7.Location = New System.Drawing.Point(153, 4)
            Me.a7.Name = "a7"
            Me.a7.Size = New System.Drawing.Size(21, 22)
            Me.a7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            AddHandler Me.a7.Click, AddressOf Me.A7Click
            '
            'a6
            '
            Me.a6.Location = New System.Drawing.Point(129, 4)
            Me.a6.Name = "a6"
            Me.a6.Size = New System.Drawing.Size(17, 22)
            Me.a6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            AddHandler Me.a6.Click, AddressOf Me.A6Click
            '
            'a5
            '
            Me.a5.Location = New System.Drawing.Point(104, 4)
            Me.a5.Name = "a5"
            Me.a5.Size = New System.Drawing.Size(18, 22)
            Me.a5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            AddHandler Me.a5.Click, AddressOf Me.A5Click
            '
            'a4
            '
            Me.a4.Location = New System.Drawing.Point(76, 4)
            Me.a4.Name = "a4"
            Me.a4.Size = New System.Drawing.Size(21, 22)
            Me.a4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            AddHandler Me.a4.Click, AddressOf Me.A4Click
            '
            'a3
            '
            Me.a3.Location = New System.Drawing.Point(51, 4)
            Me.a3.Name = "a3"
            Me.a3.Size = New System.Drawing.Size(18, 22)
            Me.a3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            AddHandler Me.a3.Click, AddressOf Me.A3Click
            '
            'a2
            '
            Me.a2.Location = New System.Drawing.Point(29, 4)
            Me.a2.Name = "a2"
            Me.a2.Size = New System.Drawing.Size(15, 22)
            Me.a2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            AddHandler Me.a2.Click, AddressOf Me.A2Click
            '
            'a1
            '
            Me.a1.Location = New System.Drawing.Point(4, 4)
            Me.a1.Name = "a1"
            Me.a1.Size = New System.Drawing.Size(18, 22)
            Me.a1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            AddHandler Me.a1.Click, AddressOf Me.A1Click
            '
            'panel2
            '
            Me.panel2.Controls.Add(Me.b8)
            Me.panel2.Controls.Add(Me.b7)
            Me.panel2.Controls.Add(Me.b6)
            Me.panel2.Controls.Add(Me.b5)
            Me.panel2.Controls.Add(Me.b4)
            Me.panel2.Controls.Add(Me.b3)
            Me.panel2.Controls.Add(Me.b2)
            Me.panel2.Controls.Add(Me.b1)
            Me.panel2.Location = New System.Drawing.Point(3, 158)
            Me.panel2.Name = "panel2"
            Me.panel2.Size = New System.Drawing.Size(235, 34)
            '
            'b8
            '
            Me.b8.Location = New System.Drawing.Point(181, 4)
            Me.b8.Name = "b8"
            Me.b8.Size = New System.Drawing.Size(21, 22)
            Me.b8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            '
            'b7
            '
            Me.b7.Location = New System.Drawing.Point(153, 4)
            Me.b7.Name = "b7"
            Me.b7.Size = New System.Drawing.Size(21, 22)
            Me.b7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            '
            'b6
            '
            Me.b6.Location = New System.Drawing.Point(129, 4)
            Me.b6.Name = "b6"
            Me.b6.Size = New System.Drawing.Size(17, 22)
            Me.b6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            '
            'b5
            '
            Me.b5.Location = New System.Drawing.Point(104, 4)
            Me.b5.Name = "b5"
            Me.b5.Size = New System.Drawing.Size(18, 22)
            Me.b5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            '
            'b4
            '
            Me.b4.Location = New System.Drawing.Point(76, 4)
            Me.b4.Name = "b4"
            Me.b4.Size = New System.Drawing.Size(21, 22)
            Me.b4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            '
            'b3
            '
            Me.b3.Location = New System.Drawing.Point(51, 4)
            Me.b3.Name = "b3"
            Me.b3.Size = New System.Drawing.Size(18, 22)
            Me.b3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            '
            'b2
            '
            Me.b2.Location = New System.Drawing.Point(29, 4)
            Me.b2.Name = "b2"
            Me.b2.Size = New System.Drawing.Size(15, 22)
            Me.b2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            '
            'b1
            '
            Me.b1.Location = New System.Drawing.Point(4, 4)
            Me.b1.Name = "b1"
            Me.b1.Size = New System.Drawing.Size(18, 22)
            Me.b1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            '
            'button1
            '
            Me.button1.Location = New System.Drawing.Point(16, 238)
            Me.button1.Name = "button1"
            Me.button1.Size = New System.Drawing.Size(75, 23)
            Me.button1.TabIndex = 9
            Me.button1.Text = "Exit"
            AddHandler Me.button1.Click, AddressOf Me.Button1Click
            '
            'button2
            '
            Me.button2.Location = New System.Drawing.Point(146, 238)
            Me.button2.Name = "button2"
            Me.button2.Size = New System.Drawing.Size(75, 23)
            Me.button2.TabIndex = 10
            Me.button2.Text = "About"
            AddHandler Me.button2.Click, AddressOf Me.Button2Click
            '
            'pictureBox17
            '
            Me.pictureBox17.BackColor = System.Drawing.Color.LightGray
            Me.pictureBox17.Image = CType(resources.GetObject("pictureBox17.Image"), System.Drawing.Image)
            Me.pictureBox17.Location = New System.Drawing.Point(88, 85)
            Me.pictureBox17.Name = "pictureBox17"
            Me.pictureBox17.Size = New System.Drawing.Size(50, 50)
            Me.pictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            '
            'panel3
            '
            Me.panel3.Controls.Add(Me.pictureBox0)
            Me.panel3.Controls.Add(Me.pictureBox1)
            Me.panel3.Controls.Add(Me.pictureBox2)
            Me.panel3.Controls.Add(Me.pictureBox3)
            Me.panel3.Controls.Add(Me.pictureBox4)
            Me.panel3.Controls.Add(Me.pictureBox5)
            Me.panel3.Controls.Add(Me.pictureBox6)
            Me.panel3.Controls.Add(Me.pictureBox7)
            Me.panel3.Controls.Add(Me.pictureBox8)
            Me.panel3.Location = New System.Drawing.Point(-1, 198)
            Me.panel3.Name = "panel3"
            Me.panel3.Size = New System.Drawing.Size(242, 34)
            Me.panel3.Visible = False
            '
            'pictureBox0
            '
            Me.pictureBox0.Image = CType(resources.GetObject("pictureBox0.Image"), System.Drawing.Image)
            Me.pictureBox0.Location = New System.Drawing.Point(216, 4)
            Me.pictureBox0.Name = "pictureBox0"
            Me.pictureBox0.Size = New System.Drawing.Size(23, 22)
            Me.pictureBox0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            '
            'pictureBox1
            '
            Me.pictureBox1.Image = CType(resources.GetObject("pictureBox1.Image"), System.Drawing.Image)
            Me.pictureBox1.Location = New System.Drawing.Point(181, 4)
            Me.pictureBox1.Name = "pictureBox1"
            Me.pictureBox1.Size = New System.Drawing.Size(21, 22)
            Me.pictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            '
            'pictureBox2
            '
            Me.pictureBox2.Image = CType(resources.GetObject("pictureBox2.Image"), System.Drawing.Image)
            Me.pictureBox2.Location = New System.Drawing.Point(153, 4)
            Me.pictureBox2.Name = "pictureBox2"
            Me.pictureBox2.Size = New System.Drawing.Size(21, 22)
            Me.pictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            '
            'pictureBox3
            '
            Me.pictureBox3.Image = CType(resources.GetObject("pictureBox3.Image"), System.Drawing.Image)
            Me.pictureBox3.Location = New System.Drawing.Point(129, 4)
            Me.pictureBox3.Name = "pictureBox3"
            Me.pictureBox3.Size = New System.Drawing.Size(17, 22)
            Me.pictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            '
            'pictureBox4
            '
            Me.pictureBox4.Image = CType(resources.GetObject("pictureBox4.Image"), System.Drawing.Image)
            Me.pictureBox4.Location = New System.Drawing.Point(103, 4)
            Me.pictureBox4.Name = "pictureBox4"
            Me.pictureBox4.Size = New System.Drawing.Size(18, 22)
            Me.pictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            '
            'pictureBox5
            '
            Me.pictureBox5.Image = CType(resources.GetObject("pictureBox5.Image"), System.Drawing.Image)
            Me.pictureBox5.Location = New System.Drawing.Point(76, 4)
            Me.pictureBox5.Name = "pictureBox5"
            Me.pictureBox5.Size = New System.Drawing.Size(21, 22)
            Me.pictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            '
            'pictureBox6
            '
            Me.pictureBox6.Image = CType(resources.GetObject("pictureBox6.Image"), System.Drawing.Image)
            Me.pictureBox6.Location = New System.Drawing.Point(51, 4)
            Me.pictureBox6.Name = "pictureBox6"
            Me.pictureBox6.Size = New System.Drawing.Size(18, 22)
            Me.pictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            '
            'pictureBox7
            '
            Me.pictureBox7.Image = CType(resources.GetObject("pictureBox7.Image"), System.Drawing.Image)
            Me.pictureBox7.Location = New System.Drawing.Point(29, 4)
            Me.pictureBox7.Name = "pictureBox7"
            Me.pictureBox7.Size = New System.Drawing.Size(15, 22)
            Me.pictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            '
            'pictureBox8
            '
            Me.pictureBox8.Image = CType(resources.GetObject("pictureBox8.Image"), System.Drawing.Image)
            Me.pictureBox8.Location = New System.Drawing.Point(4, 4)
            Me.pictureBox8.Name = "pictureBox8"
            Me.pictureBox8.Size = New System.Drawing.Size(18, 22)
            Me.pictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            '
            'label2
            '
            Me.label2.Location = New System.Drawing.Point(12, 19)
            Me.label2.Name = "label2"
            Me.label2.Size = New System.Drawing.Size(100, 23)
            Me.label2.Text = "Connector 1:"
            '
            'label3
            '
            Me.label3.Location = New System.Drawing.Point(16, 138)
            Me.label3.Name = "label3"
            Me.label3.Size = New System.Drawing.Size(100, 14)
            Me.label3.Text = "Connector 2:"
            '
            'MainForm
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
            Me.BackColor = System.Drawing.Color.LightGray
            Me.ClientSize = New System.Drawing.Size(241, 318)
            Me.Controls.Add(Me.label3)
            Me.Controls.Add(Me.label2)
            Me.Controls.Add(Me.panel3)
            Me.Controls.Add(Me.pictureBox17)
            Me.Controls.Add(Me.button2)
            Me.Controls.Add(Me.button1)
            Me.Controls.Add(Me.panel2)
            Me.Controls.Add(Me.panel1)
            Me.Controls.Add(Me.label1)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
            Me.Name = "MainForm"
            Me.Text = "CrossoverCableColorCalculator"
            Me.panel1.ResumeLayout(False)
            Me.panel2.ResumeLayout(False)
            Me.panel3.ResumeLayout(False)
            Me.ResumeLayout(False)

        End Sub

        Dim label1 As System.Windows.Forms.Label
        Dim panel1 As System.Windows.Forms.Panel
        Dim a8 As System.Windows.Forms.PictureBox
        Dim a7 As System.Windows.Forms.PictureBox
        Dim a6 As System.Windows.Forms.PictureBox
        Dim a5 As System.Windows.Forms.PictureBox
        Dim a4 As System.Windows.Forms.PictureBox
        Dim a3 As System.Windows.Forms.PictureBox
        Dim a2 As System.Windows.Forms.PictureBox
        Dim a1 As System.Windows.Forms.PictureBox
        Dim panel2 As System.Windows.Forms.Panel
        Dim b8 As System.Windows.Forms.PictureBox
        Dim b7 As System.Windows.Forms.PictureBox
        Dim b6 As System.Windows.Forms.PictureBox
        Dim b5 As System.Windows.Forms.PictureBox
        Dim b4 As System.Windows.Forms.PictureBox
        Dim b3 As System.Windows.Forms.PictureBox
        Dim b2 As System.Windows.Forms.PictureBox
        Dim b1 As System.Windows.Forms.PictureBox
        Dim button1 As System.Windows.Forms.Button
        Dim button2 As System.Windows.Forms.Button
        Dim pictureBox17 As System.Windows.Forms.PictureBox
        Dim panel3 As System.Windows.Forms.Panel
        Dim pictureBox0 As System.Windows.Forms.PictureBox
        Dim pictureBox1 As System.Windows.Forms.PictureBox
        Dim pictureBox2 As System.Windows.Forms.PictureBox
        Dim pictureBox3 As System.Windows.Forms.PictureBox
        Dim pictureBox4 As System.Windows.Forms.PictureBox
        Dim pictureBox5 As System.Windows.Forms.PictureBox
        Dim pictureBox6 As System.Windows.Forms.PictureBox
        Dim pictureBox7 As System.Windows.Forms.PictureBox
        Dim pictureBox8 As System.Windows.Forms.PictureBox
        Dim label2 As System.Windows.Forms.Label
        Dim label3 As System.Windows.Forms.Label

End Class
