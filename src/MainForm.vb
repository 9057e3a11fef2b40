' Lays out a form with two rows of eight picture boxes, a centre picture between them and two
' buttons along the bottom, all sized from the designer's control sizes and the form's client
' area. Clicking a top-row box a1 to a8 steps its image to the next of the nine images held in
' pictureBox0 to pictureBox8. It skips any image another top box already shows, except image 0,
' which may repeat. The index array is the only state the click handlers share, and each step
' copies the new image to one bottom-row box in a fixed crossed order.
Imports System.Drawing
Imports System.Windows.Forms

Public Class MainForm

        Dim lista As List(Of Integer)

        ''' <summary>
        ''' Slot n, for n from 1 to 8, holds the image number, 0 to 8, currently shown by box an.
        ''' Every slot starts at 0, which matches the pictureBox0 image the constructor gives each
        ''' box. Each click handler reads all eight slots to avoid duplicates but writes only its
        ''' own.
        ''' </summary>
        Dim index(9) As Integer

    Shared Sub Main()
        ' Runs the Windows Forms message loop with the form until it closes, so Close in
        ' Button1Click ends the program.
        Application.Run(MainForm)
    End Sub

    ''' <summary>
    ''' Every position below is derived from sizes the designer has already set, so
    ''' InitializeComponent has to run before any of it.
    ''' </summary>
    Sub New()
        '
        ' The Me.InitializeComponent call is required for Windows Forms designer support.
        '
        Me.InitializeComponent()
        Dim estado(9) As Integer
        Dim starting As Integer
        Dim espaco As Integer
        ' Recorrer las imágenes de 1 al 8 respectivamente
        label1.Top = 1
        label1.Left = 1
        ' Widths come from Me.Width, the outer width including the border, not from ClientSize;
        ' heights further down use ClientSize.
        label1.Width = Me.Width - 2
        label2.Top = 2 + label1.Height
        label2.Left = 1
        panel1.Top = 1 + label2.Top + label2.Height
        panel1.Width = Me.Width - 2
        panel1.Left = 1
        espaco = 15
        ' The two pin rows split what is left of the client height after the labels, the centre
        ' picture, the button row and a 15-pixel margin. The / gives a Double, which is rounded to
        ' an Integer when it is assigned.
        panel1.Height = (Me.ClientSize.Height - label1.Height - label2.Height - pictureBox17.Height - label3.Height - button1.Height - espaco) / 2
        a1.Height = panel1.Height
        a1.Top = 0
        a1.Left = 1
        ' Each box is an eighth of the panel less 9 pixels. For a panel 800 pixels wide, 800 / 8 -
        ' 9 = 91.
        a1.Width = panel1.Width / 8 - 9
        ' The eight widths are taken off the panel and the rest is halved to centre the row: (800
        ' - 8 * 91) / 2 = 36, so a1 starts at x = 36.
        starting = (panel1.Width - (a1.Width * 8)) / 2
        a1.Left = starting

        a2.Height = panel1.Height
        a2.Top = 0
        a2.Width = a1.Width
        ' Each box starts 1 pixel after the previous one ends, so a2.Left = 36 + 91 + 1 = 128.
        ' Later boxes add a1.Width, which equals their own width.
        a2.Left = a1.Left + a1.Width + 1

        a3.Height = panel1.Height
        a3.Top = 0
        a3.Width = a1.Width
        a3.Left = a2.Left + a2.Width + 1

        a4.Height = panel1.Height
        a4.Top = 0
        a4.Width = a1.Width
        a4.Left = a3.Left + a1.Width + 1

        a5.Height = panel1.Height
        a5.Top = 0
        a5.Width = a1.Width
        a5.Left = a4.Left + a1.Width + 1

        a6.Height = panel1.Height
        a6.Top = 0
        a6.Width = a1.Width
        a6.Left = a5.Left + a1.Width + 1

        a7.Height = panel1.Height
        a7.Top = 0
        a7.Width = a1.Width
        a7.Left = a6.Left + a1.Width + 1

        a8.Height = panel1.Height
        a8.Top = 0
        a8.Width = a1.Width
        a8.Left = a7.Left + a1.Width + 1

        ' Every top box starts on image 0, the state that the zeroed index slots describe, so the
        ' first click on a box moves it to image 1 or beyond.
        a1.Image = pictureBox0.Image
        a2.Image = pictureBox0.Image
        a3.Image = pictureBox0.Image
        a4.Image = pictureBox0.Image
        a5.Image = pictureBox0.Image
        a6.Image = pictureBox0.Image
        a7.Image = pictureBox0.Image
        a8.Image = pictureBox0.Image
        ' The centre picture sits 1 pixel under the top row and is centred by taking half its
        ' width off the form's midpoint.
        pictureBox17.Top = panel1.Top + 1 + panel1.Height
        pictureBox17.Left = Me.Width / 2 - pictureBox17.Width / 2
        label3.Top = pictureBox17.Top + pictureBox17.Height + 1
        label3.Left = 1
        panel2.Top = label3.Top + label3.Height + 1
        ' The bottom row takes the top row's height and width, which fits the space set aside by
        ' the panel height formula.
        panel2.Height = panel1.Height
        panel2.Left = 1
        panel2.Width = panel1.Width
        b1.Width = a1.Width
        b1.Height = panel2.Height
        ' Each bottom box takes the column of the top box with the same number, so the two rows
        ' line up.
        b1.Left = a1.Left
        b1.Top = 0
        ' a1.Image was set to the pictureBox0 image above, so every bottom box also starts on
        ' image 0. Moving these lines above that assignment would copy whatever image a1 had from
        ' the designer.
        b1.Image = a1.Image

        b2.Width = a1.Width
        b2.Height = panel2.Height
        b2.Left = a2.Left
        b2.Top = 0
        b2.Image = a1.Image

        b3.Width = a1.Width
        b3.Height = panel2.Height
        b3.Left = a3.Left
        b3.Top = 0
        b3.Image = a1.Image

        b4.Width = a1.Width
        b4.Height = panel2.Height
        b4.Left = a4.Left
        b4.Top = 0
        b4.Image = a1.Image

        b5.Width = a1.Width
        b5.Height = panel2.Height
        b5.Left = a5.Left
        b5.Top = 0
        b5.Image = a1.Image

        b6.Width = a1.Width
        b6.Height = panel2.Height
        b6.Left = a6.Left
        b6.Top = 0
        b6.Image = a1.Image

        b7.Width = a1.Width
        b7.Height = panel2.Height
        b7.Left = a7.Left
        b7.Top = 0
        b7.Image = a1.Image

        b8.Width = a1.Width
        b8.Height = panel2.Height
        b8.Left = a8.Left
        b8.Top = 0
        b8.Image = a1.Image
        button1.Left = 0
        ' The two buttons split the form width in half, with button1 on the left and button2 flush
        ' right on the same row.
        button1.Width = Me.Width / 2
        ' The buttons sit on the bottom edge of the client area.
        button1.Top = Me.ClientSize.Height - button1.Height
        button2.Width = Me.Width / 2
        button2.Left = Me.Width - button2.Width
        button2.Top = button1.Top

        Dim x As Integer
        For x = 0 To 8
            estado(x) = 0
        Next
    End Sub

    ' Cerramos el programa	
    Sub Button1Click(ByVal sender As Object, ByVal e As EventArgs)
        Close()
    End Sub

    ''' <summary>
    ''' Advances a1 to the next image that no other top box uses. Starting from a1's current number,
    ''' it adds 1 and rescans the other seven slots, repeating until none holds that number.
    ''' Example: with a1 on 0, a2 on 1 and a3 on 2, it tries 1 (taken) and 2 (taken), then 3, which
    ''' is free, so a1 shows pictureBox3's image. The loop always ends, because reaching 9 resets to
    ''' 0 without a scan.
    ''' </summary>
    Sub A1Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim position As Integer
        Dim flag As Integer
        Dim pin As Integer

        flag = 0

        position = index(1)
        While flag <> 1
            flag = 1
            position = position + 1
            ' Si llegamos al final volver a comenzar
            If position = 9 Then
                position = 0
            Else
                ' Comprobar que no esté la imagen en uso
                For pin = 1 To 8 Step 1
                    ' The box's own slot is left out, so only the other seven boxes can block a
                    ' number.
                    If pin <> 1 Then
                        If index(pin) = position Then
                            flag = 0
                        End If
                    End If
                Next
            End If
        End While

        ' Number n selects the image of pictureBox n. The cases cover every value from 0 to 8 that
        ' the loop can produce.
        Select Case position

            Case 0
                a1.Image = pictureBox0.Image

            Case 1
                a1.Image = pictureBox1.Image
            Case 2
                a1.Image = pictureBox2.Image
            Case 3
                a1.Image = pictureBox3.Image
            Case 4
                a1.Image = pictureBox4.Image
            Case 5
                a1.Image = pictureBox5.Image
            Case 6
                a1.Image = pictureBox6.Image
            Case 7
                a1.Image = pictureBox7.Image
            Case 8
                a1.Image = pictureBox8.Image
        End Select

        ' The slot is written after the image is set, so every handler's scan sees the number each
        ' box actually shows.
        index(1) = position
        ' a1 mirrors to b3. The full mapping is a1 to b3, a2 to b6, a3 to b1, a4 to b7, a5 to b8,
        ' a6 to b2, a7 to b4 and a8 to b5, so each bottom box is fed by exactly one top box.
        b3.Image = a1.Image


    End Sub

    ''' <summary>
    ''' Follows the same steps as A1Click with the box number held in a. Only a, the box that
    ''' changes and the mirror target differ between the handlers.
    ''' </summary>
    Sub A2Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim a As Integer = 2
        Dim position As Integer
        Dim flag As Integer
        Dim pin As Integer

        flag = 0
        position = index(a)

        While flag <> 1
            flag = 1
            position = position + 1

            ' Si llegamos al final volver a comenzar
            If position = 9 Then
                position = 0
            Else
                ' Comprobar que no esté la imagen en uso
                For pin = 1 To 8 Step 1
                    ' Comparing against a leaves box 2's own slot out of the scan.
                    If pin <> a Then
                        If index(pin) = position Then
                            flag = 0
                        End If
                    End If
                Next
            End If


        End While

        Select Case position

            Case 0
                a2.Image = pictureBox0.Image
            Case 1
                a2.Image = pictureBox1.Image
            Case 2
                a2.Image = pictureBox2.Image
            Case 3
                a2.Image = pictureBox3.Image
            Case 4
                a2.Image = pictureBox4.Image
            Case 5
                a2.Image = pictureBox5.Image
            Case 6
                a2.Image = pictureBox6.Image
            Case 7
                a2.Image = pictureBox7.Image
            Case 8
                a2.Image = pictureBox8.Image
        End Select

        index(a) = position
        ' a2 mirrors to b6.
        b6.Image = a2.Image

    End Sub

    ''' <summary>
    ''' Cycles a3 through the free images as A1Click does. Example: if a3 is on 7 and another box
    ''' shows 8, it tries 8 (taken), wraps to 0, and shows pictureBox0's image.
    ''' </summary>
    Sub A3Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim a As Integer = 3
        Dim position As Integer
        Dim flag As Integer
        Dim pin As Integer

        flag = 0
        position = index(a)

        While flag <> 1
            flag = 1
            position = position + 1

            ' Si llegamos al final volver a comenzar
            If position = 9 Then
                position = 0
            Else
                ' Comprobar que no esté la imagen en uso
                For pin = 1 To 8 Step 1
                    If pin <> a Then
                        If index(pin) = position Then
                            flag = 0
                        End If
                    End If
                Next
            End If


        End While

        Select Case position

            Case 0
                a3.Image = pictureBox0.Image
            Case 1
                a3.Image = pictureBox1.Image
            Case 2
                a3.Image = pictureBox2.Image
            Case 3
                a3.Image = pictureBox3.Image
            Case 4
                a3.Image = pictureBox4.Image
            Case 5
                a3.Image = pictureBox5.Image
            Case 6
                a3.Image = pictureBox6.Image
            Case 7
                a3.Image = pictureBox7.Image
            Case 8
                a3.Image = pictureBox8.Image
        End Select

        index(a) = position
        ' a3 mirrors to b1.
        b1.Image = a3.Image
    End Sub

    ''' <summary>
    ''' Cycles a4 through the images that no other top box holds, then copies the result to b7.
    ''' </summary>
    Sub A4Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim a As Integer = 4
        Dim position As Integer
        Dim flag As Integer
        Dim pin As Integer

        flag = 0
        position = index(a)

        While flag <> 1
            flag = 1
            position = position + 1

            ' Si llegamos al final volver a comenzar
            If position = 9 Then
                position = 0
            Else
                ' Comprobar que no esté la imagen en uso
                For pin = 1 To 8 Step 1
                    If pin <> a Then
                        If index(pin) = position Then
                            flag = 0
                        End If
                    End If
                Next
            End If


        End While

        Select Case position

            Case 0
                a4.Image = pictureBox0.Image
            Case 1
                a4.Image = pictureBox1.Image
            Case 2
                a4.Image = pictureBox2.Image
            Case 3
                a4.Image = pictureBox3.Image
            Case 4
                a4.Image = pictureBox4.Image
            Case 5
                a4.Image = pictureBox5.Image
            Case 6
                a4.Image = pictureBox6.Image
            Case 7
                a4.Image = pictureBox7.Image
            Case 8
                a4.Image = pictureBox8.Image
        End Select

        index(a) = position
        ' a4 mirrors to b7.
        b7.Image = a4.Image
    End Sub

    ''' <summary>
    ''' Cycles a5 through the images that no other top box holds, then copies the result to b8.
    ''' </summary>
    Sub A5Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim a As Integer = 5
        Dim position As Integer
        Dim flag As Integer
        Dim pin As Integer

        flag = 0
        position = index(a)

        While flag <> 1
            flag = 1
            position = position + 1

            ' Si llegamos al final volver a comenzar
            If position = 9 Then
                position = 0
            Else
                ' Comprobar que no esté la imagen en uso
                For pin = 1 To 8 Step 1
                    If pin <> a Then
                        If index(pin) = position Then
                            flag = 0
                        End If
                    End If
                Next
            End If


        End While

        Select Case position

            Case 0
                a5.Image = pictureBox0.Image
            Case 1
                a5.Image = pictureBox1.Image
            Case 2
                a5.Image = pictureBox2.Image
            Case 3
                a5.Image = pictureBox3.Image
            Case 4
                a5.Image = pictureBox4.Image
            Case 5
                a5.Image = pictureBox5.Image
            Case 6
                a5.Image = pictureBox6.Image
            Case 7
                a5.Image = pictureBox7.Image
            Case 8
                a5.Image = pictureBox8.Image
        End Select

        index(a) = position
        ' a5 mirrors to b8.
        b8.Image = a5.Image
    End Sub


    ''' <summary>
    ''' Cycles a6 through the images that no other top box holds, then copies the result to b2.
    ''' </summary>
    Sub A6Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim a As Integer = 6
        Dim position As Integer
        Dim flag As Integer
        Dim pin As Integer

        flag = 0
        position = index(a)

        While flag <> 1
            flag = 1
            position = position + 1

            ' Si llegamos al final volver a comenzar
            If position = 9 Then
                position = 0
            Else
                ' Comprobar que no esté la imagen en uso
                For pin = 1 To 8 Step 1
                    If pin <> a Then
                        If index(pin) = position Then
                            flag = 0
                        End If
                    End If
                Next
            End If


        End While

        Select Case position

            Case 0
                a6.Image = pictureBox0.Image
            Case 1
                a6.Image = pictureBox1.Image
            Case 2
                a6.Image = pictureBox2.Image
            Case 3
                a6.Image = pictureBox3.Image
            Case 4
                a6.Image = pictureBox4.Image
            Case 5
                a6.Image = pictureBox5.Image
            Case 6
                a6.Image = pictureBox6.Image
            Case 7
                a6.Image = pictureBox7.Image
            Case 8
                a6.Image = pictureBox8.Image
        End Select


        index(a) = position
        ' a6 mirrors to b2.
        b2.Image = a6.Image
    End Sub

    ''' <summary>
    ''' Cycles a7 through the images that no other top box holds, then copies the result to b4.
    ''' </summary>
    Sub A7Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim a As Integer = 7
        Dim position As Integer
        Dim flag As Integer
        Dim pin As Integer

        flag = 0
        position = index(a)

        While flag <> 1
            flag = 1
            position = position + 1

            ' Si llegamos al final volver a comenzar
            If position = 9 Then
                position = 0
            Else
                ' Comprobar que no esté la imagen en uso
                For pin = 1 To 8 Step 1
                    If pin <> a Then
                        If index(pin) = position Then
                            flag = 0
                        End If
                    End If
                Next
            End If


        End While

        Select Case position

            Case 0
                a7.Image = pictureBox0.Image
            Case 1
                a7.Image = pictureBox1.Image
            Case 2
                a7.Image = pictureBox2.Image
            Case 3
                a7.Image = pictureBox3.Image
            Case 4
                a7.Image = pictureBox4.Image
            Case 5
                a7.Image = pictureBox5.Image
            Case 6
                a7.Image = pictureBox6.Image
            Case 7
                a7.Image = pictureBox7.Image
            Case 8
                a7.Image = pictureBox8.Image
        End Select

        index(a) = position
        ' a7 mirrors to b4.
        b4.Image = a7.Image
    End Sub

    ''' <summary>
    ''' Cycles a8 through the free images. Example: a8 on 8 goes to 9, wraps to 0 at once, and shows
    ''' pictureBox0's image whatever the other boxes hold.
    ''' </summary>
    Sub A8Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim a As Integer = 8
        Dim position As Integer
        Dim flag As Integer
        Dim pin As Integer

        flag = 0
        position = index(a)

        While flag <> 1
            flag = 1
            position = position + 1

            ' Si llegamos al final volver a comenzar
            If position = 9 Then
                position = 0
            Else
                ' Comprobar que no esté la imagen en uso
                For pin = 1 To 8 Step 1
                    If pin <> a Then
                        If index(pin) = position Then
                            flag = 0
                        End If
                    End If
                Next
            End If

        End While

        Select Case position

            Case 0
                a8.Image = pictureBox0.Image
            Case 1
                a8.Image = pictureBox1.Image
            Case 2
                a8.Image = pictureBox2.Image
            Case 3
                a8.Image = pictureBox3.Image
            Case 4
                a8.Image = pictureBox4.Image
            Case 5
                a8.Image = pictureBox5.Image
            Case 6
                a8.Image = pictureBox6.Image
            Case 7
                a8.Image = pictureBox7.Image
            Case 8
                a8.Image = pictureBox8.Image
        End Select

        index(a) = position
        ' a8 mirrors to b5.
        b5.Image = a8.Image
    End Sub

    Sub Button2Click(ByVal sender As Object, ByVal e As EventArgs)
        ' A new About window is created on every click. ShowDialog keeps this handler waiting
        ' until the user closes it.
        Dim about As New About
        about.ShowDialog()
        ' Closing a modal window only hides it, so it is disposed here.
        about.Dispose()
    End Sub

End Class
