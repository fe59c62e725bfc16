<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The main window's jobs, run through the real Form1 as a user runs them.</summary>
Public Class MainWindowTests
    Inherits FormTest

    <Fact>
    Public Sub StartsWithResourcesAndPreMadeLists()
        Assert.NotNull(CType(Main.Controls("PictureBox1"), PictureBox).Image)
        ' Seventeen matches the rows of the theory below, one per pre-made list.
        Assert.Equal(17, CType(Main.Controls("ComboBox1"), ComboBox).Items.Count)
    End Sub

    ''' <summary>
    ''' Each row gives the combo item, the singular name put in TextBox2, the first and last lines,
    ''' and the line count; Celsius runs from 100 down to -50, so it has 151 lines.
    ''' </summary>
    <Theory>
    <InlineData("Canadian Provinces", "Canadian Province", "Alberta", "Yukon", 13)>
    <InlineData("Celsius", "Celsius", "100&deg;C", "-50&deg;C", 151)>
    <InlineData("Colors", "Color", "AliceBlue", "YellowGreen", 140)>
    <InlineData("Countries", "Country", "Afghanistan", "Zimbabwe", 205)>
    <InlineData("Days", "Day", "1", "31", 31)>
    <InlineData("Days of the Week", "Day of the Week", "Monday", "Sunday", 7)>
    <InlineData("Dollars", "Dollars", "$1.00", "$100.00", 100)>
    <InlineData("Fahrenheit", "Fahrenheit", "212&deg;F", "-60&deg;F", 273)>
    <InlineData("Integers", "Integer", "1", "100", 100)>
    <InlineData("Languages", "Language", "Arabic", "Spanish", 15)>
    <InlineData("Months", "Month", "January", "December", 12)>
    <InlineData("Time", "Time", "12:00am", "11:00pm", 24)>
    <InlineData("Time Military", "Military Time", "0100", "2400", 24)>
    <InlineData("Time Zones", "Time Zone", "HST - Hawaiian Standard Time (UTC - 10 hours)", "AST - Atlantic Standard Time (UTC - 4 hours)", 12)>
    <InlineData("US States", "US State", "Alabama", "Wyoming", 50)>
    <InlineData("Weeks", "Week", "1", "52", 52)>
    <InlineData("Years", "Year", "1900", "2100", 201)>
    Public Sub ChoosingAPreMadeListFillsBothBoxes(item As String, name As String, first As String, last As String, count As Integer)
        CType(Main.Controls("ComboBox1"), ComboBox).SelectedItem = item
        ' Splitting with None keeps empty entries, so a trailing CRLF would make the last line
        ' empty and add one to the count.
        Dim lines = Main.Controls("TextBox1").Text.Split({vbCrLf}, StringSplitOptions.None)
        Assert.Equal(name, Main.Controls("TextBox2").Text)
        Assert.Equal(first, lines.First())
        Assert.Equal(last, lines.Last())
        Assert.Equal(count, lines.Length)
    End Sub

    <Fact>
    Public Sub EraseEmptiesBothBoxes()
        ' Choosing a list first fills both boxes, so Erase has text to clear.
        CType(Main.Controls("ComboBox1"), ComboBox).SelectedItem = "Months"
        Click(Main, "Button2")
        Assert.Equal("", Main.Controls("TextBox1").Text)
        Assert.Equal("", Main.Controls("TextBox2").Text)
    End Sub

    <Fact>
    Public Sub ConvertShowsTheSelectInTheHtmlWindowAndReopensItOnceClosed()
        ' Enter in the box gives a bare LF under Mono.
        Dim html = Convert("Red" & vbLf & "Blue", "Color")
        ' The LF input still yields CRLF between the output lines, with none after the closing
        ' tag.
        Assert.Equal("<select name=""Color"">" & vbCrLf & "<option value=""Red"">Red</option>" & vbCrLf &
                     "<option value=""Blue"">Blue</option>" & vbCrLf & "</select>", html.Controls("TextBox1").Text)
        ' Convert takes the single open Form2, so after this one is closed the button must open a
        ' fresh window.
        html.Close()
        Assert.Contains("<option value=""Green"">Green</option>", Convert("Green", "Color").Controls("TextBox1").Text)
    End Sub

    <Theory>
    <InlineData("A||B", "A,B")>
    <InlineData("A||||B", "A,B")>
    <InlineData("A|B|", "A,B")>
    <InlineData("", "")>
    Public Sub BlankLinesGiveNoEmptyOptionButAnEmptyListGivesOne(list As String, values As String)
        ' A bar stands for a CRLF line break in the data.
        Dim markup = Convert(list.Replace("|", vbCrLf), "N").Controls("TextBox1").Text
        Dim options = markup.Split({vbCrLf}, StringSplitOptions.None).Where(Function(line) line.StartsWith("<option"))
        ' An empty list splits into one empty string, so the expected markup holds one option with
        ' an empty value, while blank lines among items add none.
        Assert.Equal(values.Split(","c).Select(Function(v) $"<option value=""{v}"">{v}</option>"), options)
    End Sub
End Class
