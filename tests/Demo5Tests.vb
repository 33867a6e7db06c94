Imports Xunit

Public Class Demo5Tests

    ' Types text into row 1 to 4 of a shown form and presses that row's "output" button. Returns what
    ' the stand-in printed; message gets the text of the message box that the click opened, which the
    ' test closes itself (the text is read from Mono's message box form), or Nothing when none opened.
    Private Shared Function Output(ByVal form As Demo5, ByVal row As Integer, ByVal text As String, ByRef message As String) As String
        Dim shown As String = Nothing
        ' A Windows Forms timer ticks only while a message loop runs. It therefore fires inside
        ' the modal message box that blocks PerformClick. When no box opens, the click returns
        ' first and the timer is disposed before any tick, leaving shown as Nothing.
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    If TypeOf open Is Demo5 Then Continue For
                    ' The box text is read from a non-public instance field of the box form's
                    ' type. Exit For closes just one box per tick.
                    shown = CStr(open.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(open))
                    open.Close()
                    Exit For
                Next
            End Sub
        Dim values = {form.Value1, form.Value2, form.Value3, form.Value4}
        Dim buttons = {form.Button1, form.Button2, form.Button3, form.Button4}
        Dim saved = Console.Out
        Dim printed As New IO.StringWriter
        Console.SetOut(printed)
        Try
            ' Rows are 1-based, so any row outside 1 to 4 throws here before the timer starts.
            values(row - 1).Text = text
            closer.Start()
            buttons(row - 1).PerformClick()
        Finally
            closer.Dispose()
            Console.SetOut(saved)
        End Try
        message = shown
        Return printed.ToString()
    End Function

    ''' <summary>
    ''' Show makes the form visible, because PerformClick raises Click only on a button that can be
    ''' selected. Callers dispose the form through Using.
    ''' </summary>
    Private Shared Function ShownForm() As Demo5
        Dim form As New Demo5
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub FormOpensWithItsFourRows()
        Using form = ShownForm()
            Assert.True(form.Visible)
            Assert.Equal("VB.NET DEMO 5", form.Text)
            Assert.Equal({"1", "2", "3", "4"}, {form.Addr1.Text, form.Addr2.Text, form.Addr3.Text, form.Addr4.Text})
        End Using
    End Sub

    <Fact>
    Public Sub OutputWritesTheCountToTheRowsRegister()
        Using form = ShownForm()
            Dim message As String = Nothing
            ' Row 3 with -5 is expected to write -16384 to register 3, which is half of -32768,
            ' and to open no message box.
            Assert.Equal("Register 3 = -16384" & Environment.NewLine, Output(form, 3, "-5", message))
            Assert.Null(message)
        End Using
    End Sub

    ' -5 giving -16384 is checked by the test above.
    <Theory>
    <InlineData(2, "10", 32767)>
    <InlineData(4, "-10", -32768)>
    <InlineData(1, "5", 16384)>
    Public Sub ConversionReachesBothEndsOnItsTwoScales(ByVal row As Integer, ByVal volts As String, ByVal count As Integer)
        Using form = ShownForm()
            Dim message As String = Nothing
            Assert.Equal("Register " & row & " = " & count & Environment.NewLine, Output(form, row, volts, message))
        End Using
    End Sub

    <Theory>
    <InlineData("abc", "Wrong value !")>
    <InlineData("12", "Value should be between -10.0 to +10.0 !")>
    Public Sub RejectedInputShowsItsMessageAndWritesNothing(ByVal text As String, ByVal expected As String)
        Using form = ShownForm()
            Dim message As String = Nothing
            ' An empty capture means no register was written. The expected message comes from the
            ' box the timer closed.
            Assert.Equal("", Output(form, 2, text, message))
            Assert.Equal(expected, message)
        End Using
    End Sub

End Class
