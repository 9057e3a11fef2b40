Imports System.Drawing
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Drives MainForm through its named controls: pictureBox0 to pictureBox8 hold the colour images,
''' and pictureBox0's image is what these tests treat as a blank pin.
''' </summary>
Public Class MainFormTests

    ' Crossover(n) is the b-pin that a-pin n lands on.
    ReadOnly Crossover() As Integer = {0, 3, 6, 1, 7, 8, 2, 4, 5}

    ''' <summary>
    ''' Searches child containers too, because the second argument is True, and returns the first
    ''' match; a missing name throws instead of returning Nothing.
    ''' </summary>
    Shared Function Find(ByVal form As Form, ByVal name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    ''' <summary>
    ''' Colour(0) is the blank image, and Colour(1) to Colour(8) are the eight colours in the order
    ''' a pin cycles through them.
    ''' </summary>
    Shared Function Colour(ByVal form As Form, ByVal n As Integer) As Image
        Return Pin(form, "pictureBox" & n)
    End Function

    ''' <summary>
    ''' Throws InvalidCastException if the named control is not a PictureBox.
    ''' </summary>
    Shared Function Pin(ByVal form As Form, ByVal name As String) As Image
        Return CType(Find(form, name), PictureBox).Image
    End Function

    ' Raises the pin's Click event, so the click runs through the handler that the form wired to it.
    Shared Sub ClickPin(ByVal form As Form, ByVal name As String)
        ' OnClick is protected on Control, so it is reached by reflection; the form does not need
        ' to be shown for this.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Find(form, name), {EventArgs.Empty})
    End Sub

    <Fact>
    Sub MainStartsWithBlankPinsAndEveryPartInsideTheWindow()
        Dim seen As Form = Nothing
        Dim blank As New List(Of String)
        Dim outside As New List(Of String)
        ' Main blocks in its message loop, so the window is inspected from Application.Idle, which
        ' first fires once the loop is running.
        Dim handler As EventHandler = Sub(s, e)
                                          ' Idle keeps firing, and Close does not end the loop at
                                          ' once, so this guard limits inspection to the first
                                          ' idle with a form open.
                                          If seen IsNot Nothing OrElse Application.OpenForms.Count = 0 Then Return
                                          seen = Application.OpenForms(0)
                                          For Each row In {"a", "b"}
                                              For n = 1 To 8
                                                  ' Is compares references, so a pin counts as blank
                                                  ' only if it holds the very Image object that
                                                  ' pictureBox0 holds.
                                                  If Pin(seen, row & n) Is Colour(seen, 0) Then blank.Add(row & n)
                                              Next
                                          Next
                                          For Each name In {"panel1", "pictureBox17", "panel2", "button1", "button2"}
                                              Dim c = Find(seen, name)
                                              ' Only the vertical edges are checked, against the
                                              ' form's client height.
                                              If c.Top < 0 OrElse c.Bottom > seen.ClientSize.Height Then outside.Add(name)
                                          Next
                                          If Find(seen, "panel2").Bottom > Find(seen, "button1").Top Then outside.Add("panel2 over button1")
                                          ' Closing the main form ends the message loop, which
                                          ' lets Main return.
                                          seen.Close()
                                      End Sub
        AddHandler Application.Idle, handler
        Try
            MainForm.Main()
        Finally
            ' Application.Idle is a shared event, so the handler is removed even if Main throws,
            ' to keep it out of later tests.
            RemoveHandler Application.Idle, handler
        End Try
        Assert.IsType(Of MainForm)(seen)
        ' 16 is the eight a-pins plus the eight b-pins.
        Assert.Equal(16, blank.Count)
        Assert.Empty(outside)
    End Sub

    <Fact>
    Sub EachPinTakesTheNextFreeColourAndShowsOnItsCrossoverPin()
        Using form As New MainForm
            For n = 1 To 8
                ClickPin(form, "a" & n)
                Assert.Same(Colour(form, n), Pin(form, "a" & n))
                ' For example, clicking a2 must colour b3, because Crossover(2) is 3.
                Assert.Same(Colour(form, n), Pin(form, "b" & Crossover(n)))
            Next
        End Using
    End Sub

    <Fact>
    Sub APinSkipsColoursHeldByOthersAndWrapsToBlank()
        Using form As New MainForm
            ' a2 takes colour 1 first, so a1's first click has to skip past it to colour 2.
            ClickPin(form, "a2")
            ClickPin(form, "a1")
            Assert.Same(Colour(form, 2), Pin(form, "a1"))
            For n = 3 To 8
                ClickPin(form, "a1")
                Assert.Same(Colour(form, n), Pin(form, "a1"))
            Next
            ' After colour 8 the pin wraps to blank, and its crossover pin b3 is cleared with it.
            ClickPin(form, "a1")
            Assert.Same(Colour(form, 0), Pin(form, "a1"))
            Assert.Same(Colour(form, 0), Pin(form, "b3"))
            ' From the blank the search starts again at 1, which a2 still holds.
            ClickPin(form, "a1")
            Assert.Same(Colour(form, 2), Pin(form, "a1"))
        End Using
    End Sub

    <Fact>
    Sub AboutOpensModallyAndTheCallReturnsOnceItIsClosed()
        Using form As New MainForm
            form.Show()
            Dim about As Form = Nothing
            Dim stuck As Boolean = False
            ' The About window's own button should close it; where it stays open, it is closed here
            ' so that the test fails instead of waiting for ever.
            Dim handler As EventHandler = Sub(s, e)
                                              ' The forms are copied into a new list first,
                                              ' because closing a form changes
                                              ' Application.OpenForms while it is being walked.
                                              For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
                                                  If TypeOf f Is About AndAlso f.Modal AndAlso f.Visible Then
                                                      If about Is Nothing Then
                                                          about = f
                                                          CType(Find(f, "button1"), Button).PerformClick()
                                                      Else
                                                          ' A later idle that still finds a visible modal
                                                          ' About means the button did not close it.
                                                          stuck = True
                                                          f.Close()
                                                      End If
                                                  End If
                                              Next
                                          End Sub
            AddHandler Application.Idle, handler
            Try
                ' ShowDialog blocks inside this call, and Idle fires from the dialog's own message
                ' loop.
                CType(Find(form, "button2"), Button).PerformClick()
            Finally
                RemoveHandler Application.Idle, handler
            End Try
            Assert.NotNull(about)
            Assert.False(stuck)
            Assert.False(about.Visible)
            ' A form shown with ShowDialog is not disposed when it closes, so this passes only if
            ' the caller disposes it once the dialog returns.
            Assert.True(about.IsDisposed)
        End Using
    End Sub

    <Fact>
    Sub ExitClosesTheMainWindow()
        ' No Using block here, because closing a shown modeless form disposes it, and the final
        ' assert checks exactly that.
        Dim form As New MainForm
        form.Show()
        CType(Find(form, "button1"), Button).PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

End Class
