Partial Class About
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
            Me.label1 = New System.Windows.Forms.Label
            Me.label2 = New System.Windows.Forms.Label
            Me.button1 = New System.Windows.Forms.Button
            Me.SuspendLayout()
            '
            'label1
            '
            Me.label1.Location = New System.Drawing.Point(12, 9)
            Me.label1.Name = "label1"
            Me.label1.Size = New System.Drawing.Size(217, 23)
            Me.label1.Text = "CrossoverCableColorCalculator"
            '
            'label2
            '
            Me.label2.Location = New System.Drawing.Point(12, 35)
            Me.label2.Name = "label2"
            Me.label2.Size = New System.Drawing.Size(217, 46)
            Me.label2.Text = "Shows where each wire of connector 1 lands on connector 2 of a crossover cable."
            '
            'button1
            '
            Me.button1.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.button1.Location = New System.Drawing.Point(83, 87)
            Me.button1.Name = "button1"
            Me.button1.Size = New System.Drawing.Size(75, 23)
            Me.button1.TabIndex = 0
            Me.button1.Text = "OK"
            '
            'About
            '
            Me.AcceptButton = Me.button1
            Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
            Me.BackColor = System.Drawing.Color.LightGray
            Me.ClientSize = New System.Drawing.Size(241, 122)
            Me.Controls.Add(Me.button1)
            Me.Controls.Add(Me.label2)
            Me.Controls.Add(Me.label1)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
            Me.Name = "About"
            Me.Text = "About"
            Me.ResumeLayout(False)

        End Sub

        Dim label1 As System.Windows.Forms.Label
        Dim label2 As System.Windows.Forms.Label
        Dim button1 As System.Windows.Forms.Button

End Class
