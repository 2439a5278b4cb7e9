''' <summary>
''' The window's jobs, through Form1 as the program starts it.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Looks up a direct child of the form by its Name; a control nested inside another container
    ''' would not be found this way.
    ''' </summary>
    Private Shared Function Control(form As Form1, name As String) As Control
        Return form.Controls(name)
    End Function

    <Fact>
    Public Sub StartShowsTheWindowWithItsControlsAndBackground()
        Using form As New Form1()
            form.Show()
            ' Pumping messages once lets the work queued by Show run before the checks.
            Application.DoEvents()
            Assert.True(form.Visible)
            Assert.NotNull(form.BackgroundImage)
            For Each name In {"Label2", "ListBox1", "TextBox1", "Button1", "WebBrowser1", "LinkLabel1"}
                Assert.NotNull(Control(form, name))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PickingTopicsShowsTheirSnippetsAndASeparatorKeepsTheLast()
        Using form As New Form1()
            form.Show()
            Dim list = CType(Control(form, "ListBox1"), ListBox)
            Dim box = Control(form, "TextBox1")
            list.SelectedItem = "String Variables"
            ' The test expects each snippet to be wrapped in two line breaks before and after it.
            Assert.Equal(vbCrLf & vbCrLf & "Dim MyNewString as String = ""Sample""" & vbCrLf & vbCrLf, box.Text)
            list.SelectedItem = "Exit The Application"
            Assert.Equal(vbCrLf & vbCrLf & "Application.Exit" & vbCrLf & vbCrLf, box.Text)
            ' The item at index 4 is the separator, so the test expects the text box to keep the
            ' snippet from the previous pick unchanged.
            list.SelectedIndex = 4
            Assert.Equal(vbCrLf & vbCrLf & "Application.Exit" & vbCrLf & vbCrLf, box.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Clicks Copy To Clipboard and closes any message it shows; returns how many messages showed.
    ''' </summary>
    Private Shared Function ClickCopy(form As Form1) As Integer
        Dim messages = 0
        ' The timer ticks on the UI thread while the loop below pumps messages. Each tick closes
        ' at most one open form other than Form1 and counts it as a shown message.
        Using closer As New Timer() With {.Interval = 200}
            AddHandler closer.Tick,
                Sub()
                    For Each open As Form In Application.OpenForms
                        If open IsNot form Then
                            messages += 1
                            open.Close()
                            Exit For
                        End If
                    Next
                End Sub
            closer.Start()
            CType(Control(form, "Button1"), Button).PerformClick()
            ' Pumping for a full second gives the 200 ms timer about five ticks, so a message
            ' raised by the click can be closed and counted.
            Dim until = Date.Now.AddSeconds(1)
            While Date.Now < until
                Application.DoEvents()
            End While
        End Using
        Return messages
    End Function

    <Fact>
    Public Sub CopyPutsTheBoxTextOnTheClipboardAndSaysSoButNotWhenEmpty()
        Using form As New Form1()
            form.Show()
            Dim box = Control(form, "TextBox1")
            CType(Control(form, "ListBox1"), ListBox).SelectedItem = "Integer Variables"
            Assert.Equal(1, ClickCopy(form))
            Assert.Equal(box.Text, Clipboard.GetText())

            ' Seeding the clipboard first shows that copying from an empty box leaves the
            ' clipboard as it was and shows no message.
            Clipboard.SetText("before")
            box.Text = ""
            Assert.Equal(0, ClickCopy(form))
            Assert.Equal("before", Clipboard.GetText())
        End Using
    End Sub

End Class
