' The forms share one screen and one message loop: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' One test a job, driven through the forms' own controls and menu items. The levels are worked
''' out by hand from the rules in graph(): grams = % x cl x 0.8 x 0.1, over weight x coef (0.7 H,
''' 0.6 F), less 0.1 g/l an hour, less 0.05 g/l for a meal's end hour and the next three.
''' </summary>
Public Class AlcographTests

    ' Pumps the form's messages, Timer1's ticks among them, until done or five seconds pass.
    Private Shared Sub PumpUntil(done As Func(Of Boolean))
        Dim stopAt = DateTime.Now.AddSeconds(5)
        While Not done() AndAlso DateTime.Now < stopAt
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    <Fact>
    Public Sub StartFillsTheListsBehindTheSplash()
        Using form As New Alcograph
            form.Show()
            Assert.Equal(11, form.poid.Items.Count)
            Assert.All({form.heure1, form.heure2, form.heure3, form.heure4, form.heure5}, Sub(box) Assert.Equal(12, box.Items.Count))
            Assert.All({form.vol1, form.vol2, form.vol3, form.vol4, form.vol5}, Sub(box) Assert.Equal(10, box.Items.Count))
            Assert.All({form.boisson1, form.boisson2, form.boisson3, form.boisson4, form.boisson5}, Sub(box) Assert.Equal(5, box.Items.Count))
            Assert.True(form.PictureBox1.Visible)
            Assert.NotNull(form.PictureBox1.Image)

            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.PictureBox1, {EventArgs.Empty})
            Assert.False(form.PictureBox1.Visible)
            Assert.Equal(1, form.c)
        End Using
    End Sub

    <Fact>
    Public Sub GraphFollowsSexDrinksAndMeals()
        Using form As New Alcograph
            form.Show()
            form.poid.SelectedItem = " 70 Kg"
            form.heure1.SelectedItem = " 1 à  2h"
            form.vol1.SelectedItem = "25 cl"
            form.boisson1.SelectedItem = "Biere     6%"
            form.heure2.SelectedItem = "11 à 12h"
            form.vol2.SelectedItem = "50 cl"
            form.boisson2.SelectedItem = "Vin      12%"

            ' 48 g of wine / 49 = 0.98 at 12h, less 0.1 that hour and 0.1 after it.
            form.graph()
            Assert.Equal(1, form.debut)
            Assert.Equal(0.78, form.c2, 2)

            ' 48 g / 42 = 1.14.
            form.sex2.Checked = True
            form.graph()
            Assert.Equal(0.94, form.c2, 2)

            ' The meal ends at 11h and takes 0.05 off 11h and 12h; the window stops at the start, 1h.
            form.heure3.SelectedItem = "10 à 11h"
            form.boisson3.SelectedItem = "Prise Repas "
            form.graph()
            Assert.Equal(0.89, form.c2, 2)
        End Using
    End Sub

    <Fact>
    Public Sub TimerRedrawsAfterAPick()
        Using form As New Alcograph
            form.Show()
            form.poid.SelectedItem = " 70 Kg"
            Assert.Equal(1, form.c)
            PumpUntil(Function() form.c = 0)
            Assert.Equal(0, form.c)
            Assert.Equal(12, form.debut)
        End Using
    End Sub

    <Fact>
    Public Sub GraphNeedsAWeightAndAFirstRow()
        Using form As New Alcograph
            form.Show()
            form.c1 = -1
            form.heure1.SelectedItem = " 1 à  2h"
            form.vol1.SelectedItem = "25 cl"
            form.boisson1.SelectedItem = "Biere     6%"
            form.graph()
            Assert.Equal(-1, form.c1)

            form.poid.SelectedItem = " 70 Kg"
            form.heure1.SelectedItem = Nothing
            form.graph()
            Assert.Equal(-1, form.c1)
        End Using
    End Sub

    <Fact>
    Public Sub HelpSwitchesTabsAndBackKeepsTheLastOne()
        Using form As New Alcograph
            Dim help = SmartDeviceProject1.My.MyProject.Forms.Help
            Try
                form.Show()
                form.MenuItem2.PerformClick()
                Dim text = CType(help.Controls("text1"), TextBox)
                Assert.True(help.Visible)
                Assert.StartsWith(vbCrLf & "ALCOGRAPH", text.Text)
                Dim shows = Sub(button As Button, start As String, align As HorizontalAlignment)
                                button.PerformClick()
                                Assert.StartsWith(vbCrLf & start, text.Text)
                                Assert.Equal(align, text.TextAlign)
                            End Sub
                shows(help.Button3, "EQUIVALENCES", HorizontalAlignment.Left)
                shows(help.Button1, "ALCOGRAPH", HorizontalAlignment.Center)
                shows(help.Button4, "Volumes", HorizontalAlignment.Left)
                shows(help.Button2, "L'heure", HorizontalAlignment.Center)

                ' While Help is up, each tick draws and sets the flag again.
                PumpUntil(Function() form.debut <> 0)
                Assert.Equal(1, form.c)

                help.MenuItem1.PerformClick()
                Assert.False(help.Visible)
                form.MenuItem2.PerformClick()
                Assert.Same(help, SmartDeviceProject1.My.MyProject.Forms.Help)
                Assert.True(help.Visible)
                Assert.StartsWith(vbCrLf & "L'heure", text.Text)
            Finally
                ' Disposes whichever default instance there is now, so that no Help stays up.
                SmartDeviceProject1.My.MyProject.Forms.Help = Nothing
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ResetEmptiesTheRowsAndKeepsWeightAndSex()
        Using form As New Alcograph
            form.Show()
            Dim rows = {form.heure1, form.heure2, form.heure3, form.heure4, form.heure5, form.vol1, form.vol2, form.vol3, form.vol4, form.vol5, form.boisson1, form.boisson2, form.boisson3, form.boisson4, form.boisson5}
            For Each box In rows
                box.SelectedIndex = 1
            Next
            form.poid.SelectedItem = " 70 Kg"
            form.sex2.Checked = True

            form.MenuItem3.PerformClick()
            Assert.All(rows, Sub(box) Assert.Equal("", box.Text))
            Assert.Equal(" 70 Kg", form.poid.Text)
            Assert.True(form.sex2.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub QuitEndsTheProgram()
        Dim form As New Alcograph
        Dim ended = True
        Dim guard As New Timer With {.Interval = 5000, .Enabled = True}
        AddHandler guard.Tick, Sub()
                                   ended = False
                                   form.Close()
                               End Sub
        AddHandler form.Shown, Sub() form.MenuItem4.PerformClick()
        Application.Run(form)
        guard.Dispose()
        Assert.True(ended)
    End Sub
End Class
