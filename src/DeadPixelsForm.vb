''' <summary>
''' Runs two full-window screen tests, each driven by its own timer. One timer fills a picture box
''' with a fresh frame of random-coloured pixels on every tick. The other steps the form's
''' background through nine solid colours, white through aqua, in a fixed cycle. ColorCount keeps
''' the cycle's place as the colour to paint next; the Back and Next buttons call the colour tick
''' handler to paint at once, signal it through DeadPixelPreviousorNext, and then set ColorCount
''' themselves. Clicking the form shows or hides the button panel, and closing the form by any route
''' stops both timers.
''' </summary>
Public Class DeadPixelsForm

    ''' <summary>
    ''' Index, 0 to 8, of the colour the colour timer paints next: 0 is white, 1 black, 2 red, 3
    ''' green-yellow, 4 blue, 5 yellow, 6 fuchsia, 7 orange and 8 aqua, after which the cycle wraps
    ''' to 0.
    ''' </summary>
    Private ColorCount As Integer = 0

    ''' <summary>
    ''' Text flag holding "True" or "False" rather than a Boolean. "True" makes the next call to the
    ''' colour tick paint the colour at ColorCount without advancing it, and that tick sets the flag
    ''' back to "False".
    ''' </summary>
    Private DeadPixelPreviousorNext As String = "False"

    ''' <summary>
    ''' Counts random-frame ticks for this form instance, starting from 0; the random-pixel tick
    ''' compares it with 280 when the pro flag is off.
    ''' </summary>
    Private DeadPixelFixTrial As Integer = "0"

    Private Sub DeadPixelsForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub DeadPixelsForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Dead_Pixel_Fixer_Timer.Stop()
        Dead_Pixel_Test_Timer.Stop()
    End Sub

    Private Sub DeadPixelsForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' FormClosing runs on every close, including the Me.Close in the random-pixel tick and in
        ' the Close button, so both timers halt before the form goes away.
        Dead_Pixel_Fixer_Timer.Stop()
        Dead_Pixel_Test_Timer.Stop()
    End Sub

    Private Sub Dead_Pixel_Fixer_Timer_Tick(sender As Object, e As EventArgs) Handles Dead_Pixel_Fixer_Timer.Tick
        ' Each pixel gets three independent channels from 0 to 255, so every frame is new noise at
        ' the picture box's current size.
        Dim NewRandomFixer As New Random
        Try
            ' Any exception while the frame is built is caught and ignored, so that tick shows no
            ' new frame.
            Dim MyBitmapDeadPixelFixer As New Bitmap(Dead_Pixel_Fixer_PictureBox.Width, Dead_Pixel_Fixer_PictureBox.Height)

            For DeadPixelYCounter = 0 To MyBitmapDeadPixelFixer.Height - 1

                For DeadPixelXCounter = 0 To MyBitmapDeadPixelFixer.Width - 1

                    Dim r As Integer = NewRandomFixer.Next(256)
                    Dim g As Integer = NewRandomFixer.Next(256)
                    Dim b As Integer = NewRandomFixer.Next(256)

                    MyBitmapDeadPixelFixer.SetPixel(DeadPixelXCounter, DeadPixelYCounter, Color.FromArgb(r, g, b))
                Next

            Next

            ' The last frame is disposed as the new one takes its place, so no frame is left behind.
            If Dead_Pixel_Fixer_PictureBox.Image IsNot Nothing Then Dead_Pixel_Fixer_PictureBox.Image.Dispose()
            Dead_Pixel_Fixer_PictureBox.Image = MyBitmapDeadPixelFixer
        Catch ex As Exception
        End Try

        ' The count sits after the Try, so a tick whose frame failed still counts toward the
        ' limit.
        DeadPixelFixTrial += 1

        ' CBool turns the global's text into a Boolean. The test is equality, so the form closes
        ' on exactly the 280th tick, and Me.Close then raises FormClosing, which stops this timer.
        If Not CBool(GlobalActivatePro) Then
            If DeadPixelFixTrial = "280" Then
                MsgBox("Please purchase PRO to be able to run the dead pixel test for longer periods of time.")
                Me.Close()
            End If
        End If

    End Sub

    Private Sub Dead_Pixel_Test_Timer_Tick(sender As Object, e As EventArgs) Handles Dead_Pixel_Test_Timer.Tick
        ' Each block paints one colour. On a timer tick the block advances ColorCount and exits,
        ' so only one block runs. When the flag is "True", the block clears the flag and leaves
        ' ColorCount unchanged, so every later block, which tests a different value, is skipped.
        If ColorCount = 0 Then
            Me.BackColor = Color.White
            If DeadPixelPreviousorNext = "False" Then
                ColorCount = 1
                Exit Sub
            Else
                DeadPixelPreviousorNext = "False"
            End If
        End If

        If ColorCount = 1 Then
            Me.BackColor = Color.Black
            If DeadPixelPreviousorNext = "False" Then
                ColorCount = 2
                Exit Sub
            Else
                DeadPixelPreviousorNext = "False"
            End If
        End If

        If ColorCount = 2 Then
            Me.BackColor = Color.Red
            If DeadPixelPreviousorNext = "False" Then
                ColorCount = 3
                Exit Sub
            Else
                DeadPixelPreviousorNext = "False"
            End If
        End If

        If ColorCount = 3 Then
            Me.BackColor = Color.GreenYellow
            If DeadPixelPreviousorNext = "False" Then
                ColorCount = 4
                Exit Sub
            Else
                DeadPixelPreviousorNext = "False"
            End If
        End If

        If ColorCount = 4 Then
            Me.BackColor = Color.Blue
            If DeadPixelPreviousorNext = "False" Then
                ColorCount = 5
                Exit Sub
            Else
                DeadPixelPreviousorNext = "False"
            End If
        End If

        If ColorCount = 5 Then
            Me.BackColor = Color.Yellow
            If DeadPixelPreviousorNext = "False" Then
                ColorCount = 6
                Exit Sub
            Else
                DeadPixelPreviousorNext = "False"
            End If
        End If

        If ColorCount = 6 Then
            Me.BackColor = Color.Fuchsia
            If DeadPixelPreviousorNext = "False" Then
                ColorCount = 7
                Exit Sub
            Else
                DeadPixelPreviousorNext = "False"
            End If
        End If

        If ColorCount = 7 Then
            Me.BackColor = Color.Orange
            If DeadPixelPreviousorNext = "False" Then
                ColorCount = 8
                Exit Sub
            Else
                DeadPixelPreviousorNext = "False"
            End If
        End If

        If ColorCount = 8 Then
            Me.BackColor = Color.Aqua
            If DeadPixelPreviousorNext = "False" Then
                ' Aqua is the last colour, so the index wraps to 0 and the next tick paints white
                ' again.
                ColorCount = 0
                Exit Sub
            Else
                DeadPixelPreviousorNext = "False"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Paints the colour before the one shown at once, 0 wrapping to 8. ColorCount holds the next
    ''' colour, so it first steps back to the shown one, and after the paint on past the painted one.
    ''' </summary>
    Private Sub Dead_Pixel_Fixer_Back_Button_Click(sender As Object, e As EventArgs) Handles Dead_Pixel_Fixer_Back_Button.Click
        DeadPixelPreviousorNext = "True"
        ' Adding 8 and taking Mod 9 steps back one with wrap. For example, with red shown
        ' ColorCount is 3: it becomes 2, then 1, black is painted, and the final step leaves 2, so
        ' red comes next. With white shown it is 1: it becomes 0, is taken as 8, aqua is painted,
        ' and the final step wraps to 0.
        ColorCount = (ColorCount + 8) Mod 9
        If ColorCount = 0 Then
            ColorCount = 8
            Dead_Pixel_Test_Timer_Tick(Dead_Pixel_Test_Timer, Nothing)
        Else
            ColorCount -= 1
            Dead_Pixel_Test_Timer_Tick(Dead_Pixel_Test_Timer, Nothing)
        End If
        ColorCount = (ColorCount + 1) Mod 9
    End Sub

    Private Sub Dead_Pixel_Fixer_Pause_Button_Click(sender As Object, e As EventArgs) Handles Dead_Pixel_Fixer_Pause_Button.Click
        ' The button's text is the only record of whether the colours are paused, so it must be
        ' exactly "Pause" or "Start". Only the colour timer is toggled; the random-pixel timer
        ' keeps running.
        If Dead_Pixel_Fixer_Pause_Button.Text = "Pause" Then
            Dead_Pixel_Test_Timer.Stop()
            Dead_Pixel_Fixer_Pause_Button.Text = "Start"
        ElseIf Dead_Pixel_Fixer_Pause_Button.Text = "Start" Then
            Dead_Pixel_Test_Timer.Start()
            Dead_Pixel_Fixer_Pause_Button.Text = "Pause"
        End If
    End Sub

    ''' <summary>
    ''' Paints the colour after the one shown at once, which ColorCount already holds, then steps
    ''' ColorCount past it, 8 wrapping to 0.
    ''' </summary>
    Private Sub Dead_Pixel_Fixer_Next_Button_Click(sender As Object, e As EventArgs) Handles Dead_Pixel_Fixer_Next_Button.Click
        DeadPixelPreviousorNext = "True"
        Dead_Pixel_Test_Timer_Tick(Dead_Pixel_Test_Timer, Nothing)
        If ColorCount = 8 Then
            ColorCount = 0
        Else
            ColorCount += 1
        End If
    End Sub

    Private Sub Dead_Pixel_Fixer_Close_Button_Click(sender As Object, e As EventArgs) Handles Dead_Pixel_Fixer_Close_Button.Click
        Dead_Pixel_Test_Timer.Stop()
        Dead_Pixel_Fixer_Timer.Stop()
        Me.Close()
    End Sub

    Private Sub DeadPixelsForm_MouseClick(sender As Object, e As MouseEventArgs) Handles Me.MouseClick
        ' MouseClick on the form fires only for clicks on its own surface, not on its child
        ' controls, and each such click flips the panel's visibility.
        If Dead_Pixel_Fixer_Controls_Panel.Visible = False Then
            Dead_Pixel_Fixer_Controls_Panel.Visible = True
        ElseIf Dead_Pixel_Fixer_Controls_Panel.Visible = True Then
            Dead_Pixel_Fixer_Controls_Panel.Visible = False
        End If
    End Sub

End Class
