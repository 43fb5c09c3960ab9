''' <summary>
''' Checks the Speed form from the outside: that the app's startup makes it the main form, that one
''' set of inputs in third gear gives a fixed speed text, and that a zero in either sprocket field
''' shows an error box. StartedApp subclasses the app's own startup class so a test can reach its
''' main-form creation. ClickAndCloseBoxes fills in both sprocket fields, clicks the button and
''' records the title of each box that appears.
''' </summary>
Public Class SpeedTests

    'The program's own start, as My.MyApplication.Run calls it.
    Friend Class StartedApp
        Inherits WindowsApplication1.My.MyApplication

        Function CreateMainForm() As Form
            ' OnCreateMainForm is protected in the application base, so this subclass calls it and
            ' returns the MainForm it assigns.
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartMakesSpeedTheMainForm()
        Dim form = New StartedApp().CreateMainForm()
        form.Show()
        Assert.IsType(Of WindowsApplication1.Speed)(form)
        Assert.Equal(16, form.Icon.Width)
        form.Close()
    End Sub

    <Fact>
    Public Sub SimulateWritesSpeedInThirdGear()
        Using form As New WindowsApplication1.Speed()
            form.Show()
            form.rpm.Text = "8000" : form.f.Text = "15" : form.r.Text = "45" : form.tire.Text = "600"
            form.third.Checked = True
            form.Button1.PerformClick()
            '3.47 * 1.368 * 45 / 15 = 14.24088; 600 * 3.1415 = 1884.9; 8000 / 14.24088 * 1884.9 / 1000 ^ 2 * 60 = 63.532...
            Assert.Equal("63.53km/h", form.answer.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ZeroSprocketRaisesErrorBoxAndClearsAnswer()
        Using form As New WindowsApplication1.Speed()
            form.Show()
            form.Button1.PerformClick()
            Assert.Equal({"エラー"}, ClickAndCloseBoxes(form, "0", "45"))
            Assert.Equal("", form.answer.Text)
            Assert.Equal({"エラー"}, ClickAndCloseBoxes(form, "14", "0"))
        End Using
    End Sub

    'MsgBox is modal: a timer closes each box that opens and keeps its title.
    Private Function ClickAndCloseBoxes(form As WindowsApplication1.Speed, front As String, rear As String) As List(Of String)
        Dim titles As New List(Of String)
        Using timer As New Timer With {.Interval = 200}
            ' Each tick closes at most one form: the first one in OpenForms that isn't the test
            ' form. Several boxes therefore take several ticks, 200 ms apart.
            AddHandler timer.Tick, Sub()
                                       For Each open As Form In Application.OpenForms
                                           If open IsNot form Then titles.Add(open.Text) : open.Close() : Exit For
                                       Next
                                   End Sub
            form.f.Text = front : form.r.Text = rear
            ' The timer starts before the click because PerformClick does not return while the
            ' modal box is open. The box keeps pumping messages on this thread, so ticks still
            ' fire.
            timer.Start()
            form.Button1.PerformClick()
        End Using
        ' Titles are in closing order, and the list is empty if no other form opened.
        Return titles
    End Function

End Class
