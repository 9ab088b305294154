''' <summary>
''' Runs xUnit tests on Form1, treating its first control's text as the shown phrase and checking
''' that the clipboard holds it, once when the form is shown and again after the text changes.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub ShowsAndCopiesAPhraseAtOnce()
        Using form As New Form1
            form.Show()
            Dim phrase As String = form.Controls(0).Text
            Assert.StartsWith("ye ", phrase)
            Assert.True(phrase.Split(" "c).Length >= 4, phrase)
            Assert.Equal(phrase, Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Public Sub ShowsAndCopiesANewPhraseEveryFiveSeconds()
        Using form As New Form1
            form.Show()
            Dim first As String = form.Controls(0).Text
            Dim start As Date = Now
            While form.Controls(0).Text = first AndAlso Now < start.AddSeconds(11)
                ' Pumps window messages so the form can update while this thread polls.
                Application.DoEvents()
                Threading.Thread.Sleep(50)
            End While
            Assert.NotEqual(first, form.Controls(0).Text)
            ' A change sooner than 4.5 seconds or later than 11 fails, which brackets the
            ' five-second interval.
            Assert.InRange((Now - start).TotalSeconds, 4.5, 11)
            Assert.Equal(form.Controls(0).Text, Clipboard.GetText())
        End Using
    End Sub

End Class
