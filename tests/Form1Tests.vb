' Tests of the Form1 window's jobs, run on a shown form as a user would use it.
Public Class Form1Tests

    ' Hex, decimal, character and binary, as the form shows them.
    Private Function Results(form As Form) As String()
        Return {form.Controls("lblhex").Text, form.Controls("lbldecimal").Text, form.Controls("lblword").Text, form.Controls("binary").Text}
    End Function

    ' Types text into the first field of a shown form and presses Convert.
    Private Sub Convert(form As Form, text As String)
        form.Controls("txtword").Text = text
        CType(form.Controls("Button1"), Button).PerformClick()
    End Sub

    ' Runs action and returns the text of the message box that it opened, closing the box; Nothing
    ' when no box opened. MessageBoxForm and its msgbox_text field are Mono's own.
    Private Function MessageFrom(action As Action) As String
        Dim shown As String = Nothing
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    For Each open As Form In Application.OpenForms
                        If open.GetType().Name = "MessageBoxForm" Then
                            shown = open.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(open)
                            timer.Stop()
                            open.Close()
                            Exit For
                        End If
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return shown
    End Function

    <Fact>
    Public Sub StartShowsEveryField()
        Using form As New Form1
            form.Show()
            For Each name In {"txtword", "lblhex", "lbldecimal", "lblword", "binary", "Button1"}
                Assert.True(form.Controls(name).Visible, name)
            Next
            Assert.Equal("About", form.MainMenuStrip.Items(0).Text)
        End Using
    End Sub

    <Fact>
    Public Sub ConvertGivesEveryFormAndKeepsCase()
        Using form As New Form1
            form.Show()
            Convert(form, "J")
            Assert.Equal({" 0x 4A", "74", "J", "01001010"}, Results(form))
            Convert(form, "a")
            Assert.Equal({" 0x 61", "97", "a", "01100001"}, Results(form))
            Assert.Equal("Please Enter One Letter...", MessageFrom(Sub() Convert(form, "hello")))
            Assert.Equal({"", "", "", ""}, Results(form))
        End Using
    End Sub

    <Fact>
    Public Sub EmptyFieldAsksForTextAndShowsZero()
        Using form As New Form1
            form.Show()
            Assert.Equal("Please Enter Something...", MessageFrom(Sub() Convert(form, "")))
            Assert.Equal(" 0x 0", Results(form)(0))
            Assert.Equal("0", Results(form)(1))
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsItsText()
        Using form As New Form1
            form.Show()
            Assert.Equal("Converter Pro V 1. Created By SampleAuthor.", MessageFrom(Sub() form.MainMenuStrip.Items(0).PerformClick()))
        End Using
    End Sub
End Class
