''' <summary>
''' Drives the real Form1 as a user would: shown, with its boxes set and its buttons clicked.
''' Numbers are read back with CDbl, in the same culture that wrote them.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New Form1()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
    End Sub

    Private Function Find(name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Sub Click(ParamArray buttons() As String)
        For Each name In buttons
            CType(Find(name), Button).PerformClick()
        Next
    End Sub

    Private Function Number(name As String) As Double
        Return CDbl(Find(name).Text)
    End Function

    ''' <summary>Button1 with the levels 100 and 200 that the later buttons build on.</summary>
    Private Sub ExpectedLevels()
        Find("TextBox47").Text = "100"
        Find("TextBox48").Text = "200"
        Click("Button1")
    End Sub

    <Fact>
    Public Sub ProgramStartsAndKeepsRunning()
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Shumometr.exe")
        Using program = Process.Start("mono", """" & exe & """")
            Dim exited = program.WaitForExit(4000)
            If Not exited Then program.Kill()
            Assert.False(exited, "Shumometr.exe ended at once")
        End Using
    End Sub

    <Fact>
    Public Sub FrequencyListsRetitleTheirColumns()
        CType(Find("ListBox1"), ListBox).SelectedItem = "500"
        For Each label In {"Label2", "Label8", "Label14", "Label22"}
            Assert.Equal("Частота 500Гц", Find(label).Text)
        Next
        Assert.Equal("Результаты расчета звукоизоляции для частоты 500Гц", Find("GroupBox6").Text)

        CType(Find("ListBox2"), ListBox).SelectedItem = "2000"
        For Each label In {"Label5", "Label9", "Label13", "Label19"}
            Assert.Equal("Частота 2000Гц", Find(label).Text)
        Next
        Assert.Equal("Результаты расчета звукоизоляции для частоты 2000Гц", Find("GroupBox7").Text)
    End Sub

    <Fact>
    Public Sub Button1GivesExpectedOctaveLevels()
        ExpectedLevels()
        Assert.Equal(92.48, Number("TextBox65"))
        Assert.Equal(110.38, Number("TextBox66"))
    End Sub

    <Fact>
    Public Sub Button2GivesRequiredPartitionInsulation()
        ExpectedLevels()
        Click("Button2")
        Assert.Equal(40.9, Number("TextBox52"))
        Assert.Equal(75, Number("TextBox53"))

        ' An empty limit reads as 0, as Val reads it in Button5, instead of throwing.
        Find("TextBox11").Text = ""
        Click("Button2")
        Assert.Equal(101.9, Number("TextBox52"))
    End Sub

    <Fact>
    Public Sub Button3GivesRequiredCasingInsulation()
        ExpectedLevels()
        Click("Button3")
        Assert.Equal(30.81, Number("TextBox60"))
        Assert.Equal(64.68, Number("TextBox61"))
        ' The lined values take each frequency's room constant, 100 and 200, not the room width.
        Assert.Equal(44.77, Number("TextBox58"))
        Assert.Equal(75.8, Number("TextBox59"))

        Find("TextBox12").Text = ""
        Click("Button3")
        Assert.Equal(109.68, Number("TextBox61"))
    End Sub

    <Fact>
    Public Sub Button4GivesLiningGainWithDefaultCoverage()
        ExpectedLevels()
        Click("Button4")
        Assert.Equal(-36.31, Number("TextBox69"))
        Assert.Equal(-31.52, Number("TextBox70"))

        ' A coverage typed with a decimal comma counts as the same share.
        Find("TextBox64").Text = "0,6"
        Click("Button4")
        Assert.Equal(-36.31, Number("TextBox69"))
    End Sub

    <Fact>
    Public Sub Button5GivesPassAndFailVerdicts()
        ExpectedLevels()
        Find("TextBox54").Text = "40"
        Find("TextBox55").Text = "35"
        Find("TextBox56").Text = "30"
        Find("TextBox57").Text = "10"
        Click("Button2", "Button3", "Button4", "Button5")
        Dim door2000 = Find("TextBox86")
        Assert.Equal("Условие не выполняется", door2000.Text)
        Assert.Equal(Drawing.Color.Red, door2000.BackColor)
        For Each verdict In {"TextBox77", "TextBox84", "TextBox79"}
            Assert.Equal("Условие выполняется", Find(verdict).Text)
            Assert.Equal(Drawing.Color.Green, Find(verdict).BackColor)
        Next

        ' Where the culture writes a decimal comma, Button4's "-36,31" is still read whole:
        ' 92.48 − 40 − 36.31.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ru-RU")
        Try
            Click("Button4", "Button5")
            Assert.Equal(16.17, Number("TextBox76"), 2)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub
End Class
