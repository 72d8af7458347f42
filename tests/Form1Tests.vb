Imports System.IO
Imports System.Reflection
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests
    Private Shared ReadOnly screenSize As Drawing.Size = Screen.PrimaryScreen.Bounds.Size

    ''' <summary>
    ''' Show is called so the form's load-time work has run before any assertion; callers dispose
    ''' the form through Using.
    ''' </summary>
    Private Shared Function Opened() As testApp.Form1
        Dim form As New testApp.Form1()
        form.Show()
        Return form
    End Function

    ' What a user's drag does: the bar takes the value, then raises Scroll.
    Private Shared Sub Slide(bar As TrackBar, value As Integer)
        bar.Value = value
        Try
            ' OnScroll is protected, so reflection calls it, and Invoke wraps whatever the handler
            ' throws in a TargetInvocationException; rethrowing the inner exception lets
            ' Assert.Throws see the handler's own FileNotFoundException.
            GetType(TrackBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(bar, {EventArgs.Empty})
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Sub

    ' With the file for this V and k hidden, the slider must ask for exactly that file; back in place, it shows.
    Private Shared Sub AssertSliderShows(form As testApp.Form1, bar As TrackBar, label As Label, name As String, fileName As String)
        Dim imgPath As String = Path.Combine(Application.StartupPath, "img", fileName)
        ' Renaming the image makes the handler's load fail; the Finally block puts it back even if
        ' the assertion fails, so later tests still find the file.
        File.Move(imgPath, imgPath & ".hidden")
        Try
            Dim missing = Assert.Throws(Of FileNotFoundException)(Sub() Slide(bar, 2))
            ' The message ending in the file name proves the slider asked for exactly this V/k
            ' combination.
            Assert.EndsWith(fileName, missing.Message)
        Finally
            File.Move(imgPath & ".hidden", imgPath)
        End Try
        Slide(bar, 2)
        Assert.Equal(name & " = 2", label.Text)
        Assert.Equal(10, form.imgBox.Image.Width)
    End Sub

    <Fact>
    Public Sub StartLaysOutTheScreenAndShowsTheFirstImage()
        Using form = Opened()
            ' Worked example: on a 1920x1080 screen the box is 960x720 and its Left is 960 - 480 =
            ' 480.
            Dim boxWidth As Integer = If(screenSize.Width > 1600, 960, 640)
            Assert.Equal(screenSize, form.Size)
            ' On a 1080-high screen kBar.Top is 864, then kLab 832, vBar 800 and vLab 768, each 32
            ' pixels above the next.
            Assert.Equal(CInt(screenSize.Height * 0.8), form.kBar.Top)
            Assert.Equal(form.kBar.Top - 32, form.kLab.Top)
            Assert.Equal(form.kLab.Top - 32, form.vBar.Top)
            Assert.Equal(form.vBar.Top - 32, form.vLab.Top)
            Assert.Equal(New Drawing.Size(boxWidth, boxWidth * 3 \ 4), form.imgBox.Size)
            Assert.Equal(CInt(screenSize.Width / 2 - boxWidth / 2), form.imgBox.Left)
            Assert.True(form.RadioButton1.Checked)
            Assert.Equal(New Drawing.Size(10, 10), form.imgBox.Image.Size)
        End Using
    End Sub

    <Fact>
    Public Sub EachScaleButtonShowsItsScale()
        Using form = Opened()
            ' RadioButton1 comes last so the loop ends on the starting scale; (i + 3) Mod 4 is the
            ' previously checked button, which must have been cleared.
            Dim buttons = {form.RadioButton2, form.RadioButton3, form.RadioButton4, form.RadioButton1}
            Dim sides = {20, 40, 400, 10}
            For i = 0 To 3
                buttons(i).Checked = True
                Assert.Equal(sides(i), form.imgBox.Image.Width)
                Assert.False(buttons((i + 3) Mod 4).Checked)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub VSliderShowsTheImageForV()
        Using form = Opened()
            AssertSliderShows(form, form.vBar, form.vLab, "V", "img_v2_k1_s1.png")
        End Using
    End Sub

    <Fact>
    Public Sub KSliderShowsTheImageForK()
        Using form = Opened()
            AssertSliderShows(form, form.kBar, form.kLab, "k", "img_v1_k2_s1.png")
        End Using
    End Sub
End Class
