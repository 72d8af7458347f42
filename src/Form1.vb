Public Class Form1
    ''' <summary>
    ''' Screen size is read once when the form is created, and Form1_Load uses it to size the window
    ''' and place every control.
    ''' </summary>
    Dim screenWidth As Integer = Screen.PrimaryScreen.Bounds.Width
    Dim screenHeight As Integer = Screen.PrimaryScreen.Bounds.Height

    Dim imgString, scaleString, vString, kString As String

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        ' CheckedChanged fires when a button is unchecked as well as checked, so changing the
        ' scale runs the handlers of both the old and the new button, and each one reloads the
        ' image.
        scaleString = "s1"
        UpdateImage()
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        scaleString = "s2"
        UpdateImage()
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        scaleString = "s3"
        UpdateImage()
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        scaleString = "s4"
        UpdateImage()
    End Sub
    Private Sub vBar_Scroll(sender As Object, e As EventArgs) Handles vBar.Scroll
        ' The label is updated before the reload, so it shows the new value even if loading the
        ' image fails.
        vLab.Text = "V = " & vBar.Value.ToString
        UpdateImage()
    End Sub

    Private Sub kBar_Scroll(sender As Object, e As EventArgs) Handles kBar.Scroll
        kLab.Text = "k = " & kBar.Value.ToString
        UpdateImage()
    End Sub

    Private Sub UpdateImage()
        vString = "v" & vBar.Value.ToString
        kString = "k" & kBar.Value.ToString
        ' V and k run from 1 to 3, so V=2 and k=3 at 10x10 gives img/img_v2_k3_s1.png.
        imgString = Application.StartupPath & "/img/img_" & vString & "_" & kString & "_" & scaleString & ".png"
        ' FromFile throws if no file exists for this combination, and it keeps the file open while
        ' the image is shown, so the image it replaces is disposed.
        Dim oldImage As Image = imgBox.Image
        imgBox.Image = System.Drawing.Image.FromFile(imgString)
        oldImage?.Dispose()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Size = New Size(screenWidth, screenHeight)

        ' Screens wider than 1600 pixels get the larger picture box.
        If screenWidth > 1600 Then
            imgBox.Size = New Size(960, 720)
        Else
            imgBox.Size = New Size(640, 480)
        End If


        ' The sliders and labels stack upward in 32-pixel steps from 80% of the screen height, so
        ' a height of 1080 puts kBar at 864, kLab at 832, vBar at 800 and vLab at 768.
        kBar.Location = New Point(10, screenHeight * 0.8)

        kLab.Location = New Point(10, kBar.Location.Y - 32)
        vBar.Location = New Point(10, kLab.Location.Y - 32)
        vLab.Location = New Point(10, vBar.Location.Y - 32)

        ' Both sliders are 95% of the screen width, for example 1824 on a 1920-wide screen.
        kBar.Width = 0.95 * screenWidth
        vBar.Width = 0.95 * screenWidth
        ' This centres the picture box horizontally, so a 960-wide box on a 1920-wide screen sits
        ' at x = 480.
        imgBox.Location = New Point(screenWidth / 2 - imgBox.Width / 2, 10)

    End Sub
End Class
