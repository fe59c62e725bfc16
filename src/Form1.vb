' Turns a list of items, one per line, into the text of an HTML select element and shows that text
' in a second window. Picking a preset in the combo box fills the item box with a built-in list
' and the name box with a matching select name, and the user may then edit either box by hand. The
' generate button reads both boxes, turns line breaks into a caret-pair marker, and takes the
' marked pieces off the front one at a time as option tags. It then writes the finished markup
' into the text box of the window that the Form2 property hands out. The clear button empties both
' boxes but leaves the selectname field as it was.
Namespace Swift_Select_Tag_Generator
''' <summary>
''' The fields below carry state between the combo box handler and the two button handlers.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Holds the name set by the last preset that matched; it starts as Nothing, and in this code
    ''' only the combo box handler assigns it, so it survives a clear and is written back to the
    ''' name box on every combo box change.
    ''' </summary>
    Private selectname As String
    ''' <summary>
    ''' Shared scratch string: most presets build their lists in it, and the generate button
    ''' overwrites it with the item box text before parsing, so its value between events carries no
    ''' meaning.
    ''' </summary>
    Private nums As String
    ''' <summary>
    ''' Loop counter for the generated numeric ranges; each range branch sets it before its loop, so
    ''' a value left over from an earlier pick never matters.
    ''' </summary>
    Private Counter As Integer
    ''' <summary>
    ''' Backing field for the Form2 property; it stays Nothing until that property first runs.
    ''' </summary>
    Private htmlWindow As Swift_Select_Tag_Generator.Form2

    ''' <summary>
    ''' The one HTML window, made anew when there is none yet or the user has closed it.
    ''' </summary>
    Private ReadOnly Property Form2 As Swift_Select_Tag_Generator.Form2
        Get
            ' A form that the user closes with its close box after Show is disposed, and a
            ' disposed form cannot be shown again, so IsDisposed is checked as well as Nothing;
            ' without that check, generating again after closing the window would fail.
            If htmlWindow Is Nothing OrElse htmlWindow.IsDisposed Then htmlWindow = New Swift_Select_Tag_Generator.Form2()
            Return htmlWindow
        End Get
    End Property

    ''' <summary>
    ''' Each If compares the whole combo box text with one preset label, so at most one branch runs,
    ''' and a label must match its combo box entry exactly, case included. A branch sets selectname
    ''' and puts its list into the item box, with one entry per line and no break after the last
    ''' entry.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Used only by the colour, state and province branches; the other branches build their
        ' lists in nums, months or countries.
        Dim Output As String = ""

        ' Each preset builds its whole list in a string and assigns the box text once at the end,
        ' so the box changes in a single step rather than once per entry.
        If ComboBox1.Text = "Colors" Then 'if selection colors, create list
            selectname = "Color" 'set selectname to color
            Output = "AliceBlue" & vbNewLine
            Output += "AntiqueWhite" & vbNewLine
            Output += "Aqua" & vbNewLine
            Output += "Aquamarine" & vbNewLine
            Output += "Azure" & vbNewLine
            Output += "Beige" & vbNewLine
            Output += "Bisque" & vbNewLine
            Output += "Black" & vbNewLine
            Output += "BlanchedAlmond" & vbNewLine
            Output += "Blue" & vbNewLine
            Output += "BlueViolet" & vbNewLine
            Output += "Brown" & vbNewLine
            Output += "BurlyWood" & vbNewLine
            Output += "CadetBlue" & vbNewLine
            Output += "Chartreuse" & vbNewLine
            Output += "Chocolate" & vbNewLine
            Output += "Coral" & vbNewLine
            Output += "CornflowerBlue" & vbNewLine
            Output += "Cornsilk" & vbNewLine
            Output += "Crimson" & vbNewLine
            Output += "Cyan" & vbNewLine
            Output += "DarkBlue" & vbNewLine
            Output += "DarkCyan" & vbNewLine
            Output += "DarkGoldenrod" & vbNewLine
            Output += "DarkGray" & vbNewLine
            Output += "DarkGreen" & vbNewLine
            Output += "DarkKhaki" & vbNewLine
            Output += "DarkMagenta" & vbNewLine
            Output += "DarkOliveGreen" & vbNewLine
            Output += "DarkOrange" & vbNewLine
            Output += "DarkOrchid" & vbNewLine
            Output += "DarkRed" & vbNewLine
            Output += "DarkSalmon" & vbNewLine
            Output += "DarkSeaGreen" & vbNewLine
            Output += "DarkSlateBlue" & vbNewLine
            Output += "DarkSlateGray" & vbNewLine
            Output += "DarkTurquoise" & vbNewLine
            Output += "DarkViolet" & vbNewLine
            Output += "DeepPink" & vbNewLine
            Output += "DeepSkyBlue" & vbNewLine
            Output += "DimGray" & vbNewLine
            Output += "DodgerBlue" & vbNewLine
            Output += "Firebrick" & vbNewLine
            Output += "FloralWhite" & vbNewLine
            Output += "ForestGreen" & vbNewLine
            Output += "Fuchsia" & vbNewLine
            Output += "Gainsboro" & vbNewLine
            Output += "GhostWhite" & vbNewLine
            Output += "Gold" & vbNewLine
            Output += "Goldenrod" & vbNewLine
            Output += "Gray" & vbNewLine
            Output += "Green" & vbNewLine
            Output += "GreenYellow" & vbNewLine
            Output += "Honeydew" & vbNewLine
            Output += "HotPink" & vbNewLine
            Output += "IndianRed" & vbNewLine
            Output += "Indigo" & vbNewLine
            Output += "Ivory" & vbNewLine
            Output += "Khaki" & vbNewLine
            Output += "Lavender" & vbNewLine
            Output += "LavenderBlush" & vbNewLine
            Output += "LawnGreen" & vbNewLine
            Output += "LemonChiffon" & vbNewLine
            Output += "LightBlue" & vbNewLine
            Output += "LightCoral" & vbNewLine
            Output += "LightCyan" & vbNewLine
            Output += "LightGoldenrodYellow" & vbNewLine
            Output += "LightGray" & vbNewLine
            Output += "LightGreen" & vbNewLine
            Output += "LightPink" & vbNewLine
            Output += "LightSalmon" & vbNewLine
            Output += "LightSeaGreen" & vbNewLine
            Output += "LightSkyBlue" & vbNewLine
            Output += "LightSlateGray" & vbNewLine
            Output += "LightSteelBlue" & vbNewLine
            Output += "LightYellow" & vbNewLine
            Output += "Lime" & vbNewLine
            Output += "LimeGreen" & vbNewLine
            Output += "Linen" & vbNewLine
            Output += "Magenta" & vbNewLine
            Output += "Maroon" & vbNewLine
            Output += "MediumAquamarine" & vbNewLine
            Output += "MediumBlue" & vbNewLine
            Output += "MediumOrchid" & vbNewLine
            Output += "MediumPurple" & vbNewLine
            Output += "MediumSeaGreen" & vbNewLine
            Output += "MediumSlateBlue" & vbNewLine
            Output += "MediumSpringGreen" & vbNewLine
            Output += "MediumTurquoise" & vbNewLine
            Output += "MediumVioletRed" & vbNewLine
            Output += "MidnightBlue" & vbNewLine
            Output += "MintCream" & vbNewLine
            Output += "MistyRose" & vbNewLine
            Output += "Moccasin" & vbNewLine
            Output += "NavajoWhite" & vbNewLine
            Output += "Navy" & vbNewLine
            Output += "OldLace" & vbNewLine
            Output += "Olive" & vbNewLine
            Output += "OliveDrab" & vbNewLine
            Output += "Orange" & vbNewLine
            Output += "OrangeRed" & vbNewLine
            Output += "Orchid" & vbNewLine
            Output += "PaleGoldenrod" & vbNewLine
            Output += "PaleGreen" & vbNewLine
            Output += "PaleTurquoise" & vbNewLine
            Output += "PaleVioletRed" & vbNewLine
            Output += "PapayaWhip" & vbNewLine
            Output += "PeachPuff" & vbNewLine
            Output += "Peru" & vbNewLine
            Output += "Pink" & vbNewLine
            Output += "Plum" & vbNewLine
            Output += "PowderBlue" & vbNewLine
            Output += "Purple" & vbNewLine
            Output += "Red" & vbNewLine
            Output += "RosyBrown" & vbNewLine
            Output += "RoyalBlue" & vbNewLine
            Output += "SaddleBrown" & vbNewLine
            Output += "Salmon" & vbNewLine
            Output += "SandyBrown" & vbNewLine
            Output += "SeaGreen" & vbNewLine
            Output += "SeaShell" & vbNewLine
            Output += "Sienna" & vbNewLine
            Output += "Silver" & vbNewLine
            Output += "SkyBlue" & vbNewLine
            Output += "SlateBlue" & vbNewLine
            Output += "SlateGray" & vbNewLine
            Output += "Snow" & vbNewLine
            Output += "SpringGreen" & vbNewLine
            Output += "SteelBlue" & vbNewLine
            Output += "Tan" & vbNewLine
            Output += "Teal" & vbNewLine
            Output += "Thistle" & vbNewLine
            Output += "Tomato" & vbNewLine
            Output += "Turquoise" & vbNewLine
            Output += "Violet" & vbNewLine
            Output += "Wheat" & vbNewLine
            Output += "White" & vbNewLine
            Output += "WhiteSmoke" & vbNewLine
            Output += "Yellow" & vbNewLine
            ' The last entry gets no line break, as in every preset; the generate button appends
            ' one before splitting, so the list still ends with a full item rather than an empty
            ' one.
            Output += "YellowGreen"
            TextBox1.Text = Output
        End If
        If ComboBox1.Text = "US States" Then 'if selection us states, create list
            ' The space stays in the name and reaches the name attribute of the select tag
            ' unchanged.
            selectname = "US State" 'set selectname to US State
            Output = "Alabama" & vbNewLine
            Output += "Alaska" & vbNewLine
            Output += "Arizona" & vbNewLine
            Output += "Arkansas" & vbNewLine
            Output += "California" & vbNewLine
            Output += "Colorado" & vbNewLine
            Output += "Connecticut" & vbNewLine
            Output += "Delaware" & vbNewLine
            Output += "Florida" & vbNewLine
            Output += "Georgia" & vbNewLine
            Output += "Hawaii" & vbNewLine
            Output += "Idaho" & vbNewLine
            Output += "Illinois" & vbNewLine
            Output += "Indiana" & vbNewLine
            Output += "Iowa" & vbNewLine
            Output += "Kansas" & vbNewLine
            Output += "Kentucky" & vbNewLine
            Output += "Louisiana" & vbNewLine
            Output += "Maine" & vbNewLine
            Output += "Maryland" & vbNewLine
            Output += "Massachusetts" & vbNewLine
            Output += "Michigan" & vbNewLine
            Output += "Minnesota" & vbNewLine
            Output += "Mississippi" & vbNewLine
            Output += "Missouri" & vbNewLine
            Output += "Montana" & vbNewLine
            Output += "Nebraska" & vbNewLine
            Output += "Nevada" & vbNewLine
            Output += "New Hampshire" & vbNewLine
            Output += "New Jersey" & vbNewLine
            Output += "New Mexico" & vbNewLine
            Output += "New York" & vbNewLine
            Output += "North Carolina" & vbNewLine
            Output += "North Dakota" & vbNewLine
            Output += "Ohio" & vbNewLine
            Output += "Oklahoma" & vbNewLine
            Output += "Oregon" & vbNewLine
            Output += "Pennsylvania" & vbNewLine
            Output += "Rhode Island" & vbNewLine
            Output += "South Carolina" & vbNewLine
            Output += "South Dakota" & vbNewLine
            Output += "Tennessee" & vbNewLine
            Output += "Texas" & vbNewLine
            Output += "Utah" & vbNewLine
            Output += "Vermont" & vbNewLine
            Output += "Virginia" & vbNewLine
            Output += "Washington" & vbNewLine
            Output += "West Virginia" & vbNewLine
            Output += "Wisconsin" & vbNewLine
            Output += "Wyoming"
            TextBox1.Text = Output
        End If
        If ComboBox1.Text = "Canadian Provinces" Then 'if selection Canadian Provinces, create list
            ' The territories are listed with the provinces under the same select name.
            selectname = "Canadian Province" 'set selectname to Canadian Province
            Output = "Alberta" & vbNewLine
            Output += "British Columbia" & vbNewLine
            Output += "Manitoba" & vbNewLine
            Output += "New Brunswick" & vbNewLine
            Output += "Newfoundland" & vbNewLine
            Output += "Northwest Territories" & vbNewLine
            Output += "Nunavut" & vbNewLine
            Output += "Nova Scotia" & vbNewLine
            Output += "Ontario" & vbNewLine
            Output += "Prince Edward Island" & vbNewLine
            Output += "Quebec" & vbNewLine
            Output += "Saskatchewan" & vbNewLine
            Output += "Yukon"
            TextBox1.Text = Output
        End If
        If ComboBox1.Text = "Integers" Then 'if selection integers, create list 1-100
            selectname = "Integer" 'set selectname to Integer
            ' The first and last values are written outside the loop so that only the last one
            ' lacks a line break: "1" and a break, then 2 to 99 each followed by a break, then
            ' "100", which gives 100 lines.
            nums = "1" & vbNewLine
            Counter = 2
            ' The loop stops before 100 because the closing value is appended separately without a
            ' break.
            Do While Counter < 100
                nums += Counter.ToString
                nums += vbNewLine
                Counter += 1
            Loop
            nums += "100"
            TextBox1.Text = nums
        End If
        If ComboBox1.Text = "Celsius" Then 'if selection Celsius, create list
            selectname = "Celsius" 'set selectname to Celsius
            ' Counts down from 100 to -50 in steps of one, which gives 151 lines. The degree sign
            ' is written as an HTML entity, so in the item box it shows as the plain entity text.
            nums = "100&deg;C" & vbNewLine
            Counter = 99
            ' The test Counter > -50 ends the loop after -49, which leaves -50 for the closing
            ' line.
            Do While Counter > -50
                nums += Counter.ToString
                nums += "&deg;C" & vbNewLine
                Counter += -1
            Loop
            nums += "-50&deg;C"
            TextBox1.Text = nums
        End If
        If ComboBox1.Text = "Fahrenheit" Then 'if selection Fahrenheit, create list
            selectname = "Fahrenheit" 'set selectname to Fahrenheit
            ' Same pattern from 212 down to -60: 212 opens the list, the loop writes 211 to -59,
            ' and -60 closes it, which gives 273 lines.
            nums = "212&deg;F" & vbNewLine
            Counter = 211
            Do While Counter > -60
                nums += Counter.ToString
                nums += "&deg;F" & vbNewLine
                Counter += -1
            Loop
            nums += "-60&deg;F"
            TextBox1.Text = nums
        End If
        If ComboBox1.Text = "Years" Then 'if selection years, create list
            selectname = "Year" 'set selectname to Year
            ' 1900 opens the list, the loop writes 1901 to 2099, and 2100 closes it, which gives
            ' 201 years.
            nums = "1900" & vbNewLine
            Counter = 1901
            Do While Counter < 2100
                nums += Counter.ToString
                nums += vbNewLine
                Counter += 1
            Loop
            nums += "2100"
            TextBox1.Text = nums
        End If
        ' Local to this handler and used only by the months branch, unlike the shared nums field.
        Dim months As String = "" 'call months a string

        If ComboBox1.Text = "Months" Then 'if selection months, create list
            selectname = "Month" 'set selectname to month
            months = "January" & vbNewLine
            months += "February" & vbNewLine
            months += "March" & vbNewLine
            months += "April" & vbNewLine
            months += "May" & vbNewLine
            months += "June" & vbNewLine
            months += "July" & vbNewLine
            months += "August" & vbNewLine
            months += "September" & vbNewLine
            months += "October" & vbNewLine
            months += "November" & vbNewLine
            months += "December"
            TextBox1.Text = months
        End If
        If ComboBox1.Text = "Weeks" Then 'if selection weeks, create list
            selectname = "Week" 'set selectname to Week
            ' Weeks 1 to 52, built the same way as the integer range.
            nums = "1" & vbNewLine
            Counter = 2
            Do While Counter < 52
                nums += Counter.ToString
                nums += vbNewLine
                Counter += 1
            Loop
            nums += "52"
            TextBox1.Text = nums
        End If
        If ComboBox1.Text = "Days" Then 'if selection days, create list
            selectname = "Day" 'set selectname to Day
            ' Days 1 to 31 as a fixed range, whatever the month.
            nums = "1" & vbNewLine
            Counter = 2
            Do While Counter < 31
                nums += Counter.ToString
                nums += vbNewLine
                Counter += 1
            Loop
            nums += "31"
            TextBox1.Text = nums
        End If
        If ComboBox1.Text = "Dollars" Then 'if selection dollars, create list
            selectname = "Dollars" 'set selectname to Dollars
            ' Each loop value is the counter written as a whole-dollar amount, so counter 2 gives
            ' "$2.00". The values 1 and 100 are written outside the loop, which gives 100 lines in
            ' all.
            nums = "$1.00" & vbNewLine
            Counter = 2
            Do While Counter < 100
                nums += "$" & Counter.ToString & ".00"
                nums += vbNewLine
                Counter += 1
            Loop
            nums += "$100.00"
            TextBox1.Text = nums
        End If
        If ComboBox1.Text = "Days of the Week" Then 'if selection days of the week, create list
            selectname = "Day of the Week" 'set selectname to Day of the Week
            ' Text entries also go into nums; the list starts on Monday.
            nums = "Monday" & vbNewLine
            nums += "Tuesday" & vbNewLine
            nums += "Wednesday" & vbNewLine
            nums += "Thursday" & vbNewLine
            nums += "Friday" & vbNewLine
            nums += "Saturday" & vbNewLine
            nums += "Sunday"
            TextBox1.Text = nums
        End If
        If ComboBox1.Text = "Time" Then 'if selection time, create list
            selectname = "Time" 'set selectname to Time
            ' Hourly list in 12-hour form, 24 entries from midnight to 11pm.
            nums = "12:00am" & vbNewLine
            nums += "1:00am" & vbNewLine
            nums += "2:00am" & vbNewLine
            nums += "3:00am" & vbNewLine
            nums += "4:00am" & vbNewLine
            nums += "5:00am" & vbNewLine
            nums += "6:00am" & vbNewLine
            nums += "7:00am" & vbNewLine
            nums += "8:00am" & vbNewLine
            nums += "9:00am" & vbNewLine
            nums += "10:00am" & vbNewLine
            nums += "11:00am" & vbNewLine
            nums += "12:00pm" & vbNewLine
            nums += "1:00pm" & vbNewLine
            nums += "2:00pm" & vbNewLine
            nums += "3:00pm" & vbNewLine
            nums += "4:00pm" & vbNewLine
            nums += "5:00pm" & vbNewLine
            nums += "6:00pm" & vbNewLine
            nums += "7:00pm" & vbNewLine
            nums += "8:00pm" & vbNewLine
            nums += "9:00pm" & vbNewLine
            nums += "10:00pm" & vbNewLine
            nums += "11:00pm"
            TextBox1.Text = nums
        End If
        If ComboBox1.Text = "Time Military" Then 'if selection military time, create list
            selectname = "Military Time" 'set selectname to Military Time
            ' 24 four-digit entries, written as literals so that the leading zeros stay in the
            ' output.
            nums = "0100" & vbNewLine
            nums += "0200" & vbNewLine
            nums += "0300" & vbNewLine
            nums += "0400" & vbNewLine
            nums += "0500" & vbNewLine
            nums += "0600" & vbNewLine
            nums += "0700" & vbNewLine
            nums += "0800" & vbNewLine
            nums += "0900" & vbNewLine
            nums += "1000" & vbNewLine
            nums += "1100" & vbNewLine
            nums += "1200" & vbNewLine
            nums += "1300" & vbNewLine
            nums += "1400" & vbNewLine
            nums += "1500" & vbNewLine
            nums += "1600" & vbNewLine
            nums += "1700" & vbNewLine
            nums += "1800" & vbNewLine
            nums += "1900" & vbNewLine
            nums += "2000" & vbNewLine
            nums += "2100" & vbNewLine
            nums += "2200" & vbNewLine
            nums += "2300" & vbNewLine
            nums += "2400"
            TextBox1.Text = nums
        End If
        If ComboBox1.Text = "Time Zones" Then 'if selection time zones, create list
            selectname = "Time Zone" 'set selectname to Time Zone
            ' Entries are ordered by UTC offset from -10 to -4, with standard and daylight zones
            ' interleaved. The whole descriptive line, abbreviation included, becomes both the
            ' option value and its text.
            nums = "HST - Hawaiian Standard Time (UTC - 10 hours)" & vbNewLine
            nums += "ALST - Alaskan Standard Time (UTC - 9 hours)" & vbNewLine
            nums += "PST - Pacific Standard Time (UTC - 8 hours)" & vbNewLine
            nums += "ALDT - Alaskan Daylight Time (UTC - 8 hours)" & vbNewLine
            nums += "PDT - Pacific Daylight Time (UTC - 7 hours)" & vbNewLine
            nums += "MST - Mountain Standard Time (UTC - 7 hours)" & vbNewLine
            nums += "MDT - Mountain Daylight Time (UTC - 6 hours)" & vbNewLine
            nums += "CST - Central Standard Time (UTC - 6 hours)" & vbNewLine
            nums += "CDT - Central Daylight Time (UTC - 5 hours)" & vbNewLine
            nums += "EST - Eastern Standard Time (UTC - 5 hours)" & vbNewLine
            nums += "EDT - Eastern Daylight Time (UTC - 4 hours)" & vbNewLine
            nums += "AST - Atlantic Standard Time (UTC - 4 hours)"
            TextBox1.Text = nums
        End If
        If ComboBox1.Text = "Languages" Then 'if selection languages, create list
            selectname = "Language" 'set selectname to Language
            ' Fifteen languages in alphabetical order, built in nums like the other text presets.
            nums = "Arabic" & vbNewLine
            nums += "Bengali" & vbNewLine
            nums += "Chinese" & vbNewLine
            nums += "English" & vbNewLine
            nums += "French" & vbNewLine
            nums += "German" & vbNewLine
            nums += "Greek" & vbNewLine
            nums += "Hebrew" & vbNewLine
            nums += "Hindi" & vbNewLine
            nums += "Italian" & vbNewLine
            nums += "Japanese" & vbNewLine
            nums += "Javanese" & vbNewLine
            nums += "Portuguese" & vbNewLine
            nums += "Russian" & vbNewLine
            nums += "Spanish"
            TextBox1.Text = nums
        End If
        If ComboBox1.Text = "Countries" Then 'if selection countries, create list
            selectname = "Country" 'set selectname to Country
            ' Local to this branch; only the final TextBox1 assignment reads it.
            Dim countries As String = ""
            countries = "Afghanistan" & vbNewLine
            countries += "Albania" & vbNewLine
            countries += "Algeria" & vbNewLine
            countries += "Andorra" & vbNewLine
            countries += "Angola" & vbNewLine
            countries += "Antigua And Barbuda" & vbNewLine
            countries += "Argentina" & vbNewLine
            countries += "Armenia" & vbNewLine
            countries += "Aruba" & vbNewLine
            countries += "Australia" & vbNewLine
            countries += "Austria" & vbNewLine
            countries += "Azerbaijan" & vbNewLine
            ' Names that contain a comma, such as "Bahamas, The", stay one item, because the
            ' generate button splits only on line breaks and caret pairs.
            countries += "Bahamas, The" & vbNewLine
            countries += "Bahrain" & vbNewLine
            countries += "Bangladesh" & vbNewLine
            countries += "Barbados" & vbNewLine
            countries += "Belarus" & vbNewLine
            countries += "Belgium" & vbNewLine
            countries += "Belize" & vbNewLine
            countries += "Benin" & vbNewLine
            countries += "Bhutan" & vbNewLine
            countries += "Bolivia" & vbNewLine
            countries += "Bosnia And Herzegovina" & vbNewLine
            countries += "Botswana" & vbNewLine
            countries += "Brazil" & vbNewLine
            countries += "Brunei" & vbNewLine
            countries += "Bulgaria" & vbNewLine
            countries += "Burkina Faso" & vbNewLine
            countries += "Burma" & vbNewLine
            countries += "Burundi" & vbNewLine
            countries += "Cambodia" & vbNewLine
            countries += "Cameroon" & vbNewLine
            countries += "Canada" & vbNewLine
            countries += "Cape Verde" & vbNewLine
            countries += "Central African Republic" & vbNewLine
            countries += "Chad" & vbNewLine
            countries += "Chile" & vbNewLine
            countries += "China" & vbNewLine
            countries += "Colombia" & vbNewLine
            countries += "Comoros" & vbNewLine
            countries += "Congo, Democratic Republic of the" & vbNewLine
            countries += "Congo, Republic of the" & vbNewLine
            countries += "Costa Rica" & vbNewLine
            ' The apostrophe does not end the attribute, because option values are wrapped in
            ' double quotes.
            countries += "Cote d'Ivoire" & vbNewLine
            countries += "Croatia" & vbNewLine
            countries += "Cuba" & vbNewLine
            countries += "Curacao" & vbNewLine
            countries += "Cyprus" & vbNewLine
            countries += "Czech Republic" & vbNewLine
            countries += "Denmark" & vbNewLine
            countries += "Djibouti" & vbNewLine
            countries += "Dominica" & vbNewLine
            countries += "Dominican Republic" & vbNewLine
            countries += "East Timor" & vbNewLine
            countries += "Ecuador" & vbNewLine
            countries += "Egypt" & vbNewLine
            countries += "El Salvador" & vbNewLine
            countries += "Equatorial Guinea" & vbNewLine
            countries += "Eritrea" & vbNewLine
            countries += "Estonia" & vbNewLine
            countries += "Ethiopia" & vbNewLine
            countries += "Fiji" & vbNewLine
            countries += "Finland" & vbNewLine
            countries += "France" & vbNewLine
            countries += "Gabon" & vbNewLine
            countries += "Gambia, The" & vbNewLine
            countries += "Georgia" & vbNewLine
            countries += "Germany" & vbNewLine
            countries += "Ghana" & vbNewLine
            countries += "Greece" & vbNewLine
            countries += "Grenada" & vbNewLine
            countries += "Guatemala" & vbNewLine
            countries += "Guinea" & vbNewLine
            countries += "Guinea-Bissau" & vbNewLine
            countries += "Guyana" & vbNewLine
            countries += "Haiti" & vbNewLine
            countries += "Holy See" & vbNewLine
            countries += "Honduras" & vbNewLine
            countries += "Hong Kong" & vbNewLine
            countries += "Hungary" & vbNewLine
            countries += "Iceland" & vbNewLine
            countries += "India" & vbNewLine
            countries += "Indonesia" & vbNewLine
            countries += "Iran" & vbNewLine
            countries += "Iraq" & vbNewLine
            countries += "Ireland" & vbNewLine
            countries += "Israel" & vbNewLine
            countries += "Italy" & vbNewLine
            countries += "Jamaica" & vbNewLine
            countries += "Japan" & vbNewLine
            countries += "Jordan" & vbNewLine
            countries += "Kazakhstan" & vbNewLine
            countries += "Kenya" & vbNewLine
            countries += "Kiribati" & vbNewLine
            countries += "Korea, North" & vbNewLine
            countries += "Korea, South" & vbNewLine
            countries += "Kosovo" & vbNewLine
            countries += "Kuwait" & vbNewLine
            countries += "Kyrgyzstan" & vbNewLine
            countries += "Laos" & vbNewLine
            countries += "Latvia" & vbNewLine
            countries += "Lebanon" & vbNewLine
            countries += "Lesotho" & vbNewLine
            countries += "Liberia" & vbNewLine
            countries += "Libya" & vbNewLine
            countries += "Liechtenstein" & vbNewLine
            countries += "Lithuania" & vbNewLine
            countries += "Luxembourg" & vbNewLine
            countries += "Macau" & vbNewLine
            countries += "Macedonia" & vbNewLine
            countries += "Madagascar" & vbNewLine
            countries += "Malawi" & vbNewLine
            countries += "Malaysia" & vbNewLine
            countries += "Maldives" & vbNewLine
            countries += "Mali" & vbNewLine
            countries += "Malta" & vbNewLine
            countries += "Marshall Islands" & vbNewLine
            countries += "Mauritania" & vbNewLine
            countries += "Mauritius" & vbNewLine
            countries += "Mexico" & vbNewLine
            countries += "Micronesia" & vbNewLine
            countries += "Moldova" & vbNewLine
            countries += "Monaco" & vbNewLine
            countries += "Mongolia" & vbNewLine
            countries += "Montenegro" & vbNewLine
            countries += "Morocco" & vbNewLine
            countries += "Mozambique" & vbNewLine
            countries += "Namibia" & vbNewLine
            countries += "Nauru" & vbNewLine
            countries += "Nepal" & vbNewLine
            countries += "Netherlands" & vbNewLine
            countries += "Netherlands Antilles" & vbNewLine
            countries += "New Zealand" & vbNewLine
            countries += "Nicaragua" & vbNewLine
            countries += "Niger" & vbNewLine
            countries += "Nigeria" & vbNewLine
            countries += "North Korea" & vbNewLine
            countries += "Norway" & vbNewLine
            countries += "Oman" & vbNewLine
            countries += "Pakistan" & vbNewLine
            countries += "Palau" & vbNewLine
            countries += "Palestinian Territories" & vbNewLine
            countries += "Panama" & vbNewLine
            countries += "Papua New Guinea" & vbNewLine
            countries += "Paraguay" & vbNewLine
            countries += "Peru" & vbNewLine
            countries += "Philippines" & vbNewLine
            countries += "Poland" & vbNewLine
            countries += "Portugal" & vbNewLine
            countries += "Qatar" & vbNewLine
            countries += "Romania" & vbNewLine
            countries += "Russia" & vbNewLine
            countries += "Rwanda" & vbNewLine
            countries += "Saint Kitts and Nevis" & vbNewLine
            countries += "Saint Lucia" & vbNewLine
            countries += "Saint Vincent and the Grenadines" & vbNewLine
            countries += "Samoa" & vbNewLine
            countries += "San Marino" & vbNewLine
            countries += "Sao Tome and Principe" & vbNewLine
            countries += "Saudi Arabia" & vbNewLine
            countries += "Senegal" & vbNewLine
            countries += "Serbia" & vbNewLine
            countries += "Seychelles" & vbNewLine
            countries += "Sierra Leone" & vbNewLine
            countries += "Singapore" & vbNewLine
            countries += "Sint Maarten" & vbNewLine
            countries += "Slovakia" & vbNewLine
            countries += "Slovenia" & vbNewLine
            countries += "Solomon Islands" & vbNewLine
            countries += "Somalia" & vbNewLine
            countries += "South Africa" & vbNewLine
            countries += "South Korea" & vbNewLine
            countries += "South Sudan" & vbNewLine
            countries += "Spain" & vbNewLine
            countries += "Sri Lanka" & vbNewLine
            countries += "Sudan" & vbNewLine
            countries += "Suriname" & vbNewLine
            countries += "Swaziland" & vbNewLine
            countries += "Sweden" & vbNewLine
            countries += "Switzerland" & vbNewLine
            countries += "Syria" & vbNewLine
            countries += "Taiwan" & vbNewLine
            countries += "Tajikistan" & vbNewLine
            countries += "Tanzania" & vbNewLine
            countries += "Thailand" & vbNewLine
            countries += "Timor-Leste" & vbNewLine
            countries += "Togo" & vbNewLine
            countries += "Tonga" & vbNewLine
            countries += "Trinidad and Tobago" & vbNewLine
            countries += "Tunisia" & vbNewLine
            countries += "Turkey" & vbNewLine
            countries += "Turkmenistan" & vbNewLine
            countries += "Tuvalu" & vbNewLine
            countries += "Uganda" & vbNewLine
            countries += "Ukraine" & vbNewLine
            countries += "United Arab Emirates" & vbNewLine
            countries += "United Kingdom" & vbNewLine
            countries += "Uruguay" & vbNewLine
            countries += "Uzbekistan" & vbNewLine
            countries += "Vanuatu" & vbNewLine
            countries += "Venezuela" & vbNewLine
            countries += "Vietnam" & vbNewLine
            countries += "Yemen" & vbNewLine
            countries += "Zambia" & vbNewLine
            countries += "Zimbabwe"
            TextBox1.Text = countries
        End If
        ' Runs after every branch, matched or not. When the combo box text matches no label, the
        ' item box keeps its text, but the name box still gets the last matched name, or is
        ' emptied if no preset has matched yet.
        TextBox2.Text = selectname
    End Sub

    ''' <summary>
    ''' Builds the markup from what both boxes hold now, not from the last preset, so hand edits are
    ''' kept. The separated pieces of the item text are consumed from the front, one option per
    ''' piece, until no separator is left. The header, options and closing tag are joined in
    ''' output2, which is then written into the HTML window.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        nums = TextBox1.Text 'set nums to text in textbox1
        'Add a header
        Dim finished As Integer = 0
        Dim option1 As String
        ' The name box text goes into the name attribute as it stands, so an empty box gives
        ' name="" and the name should contain no double quote.
        Dim output2 As String = "<select name=" & Chr(34) & TextBox2.Text & Chr(34) & ">" & vbNewLine
        Dim soutput As String
        ' The added break makes sure the last item is followed by a separator, so the loop emits
        ' it. If the text already ends with a break, the resulting double separator is collapsed
        ' below, so no empty option results. An empty item box becomes a single separator and
        ' yields one empty option.
        soutput = nums & vbNewLine
        ' Items are split on the CR LF pair that vbNewLine stands for, which is what Enter puts in
        ' the multiline box on Windows, and on a bare LF, which Enter puts there under Mono.
        ' Two carets typed by the user also split an item, because the marker is not escaped.
        soutput = soutput.Replace(vbNewLine, "^^")
        soutput = soutput.Replace(vbLf, "^^")
        ' Blank lines leave runs of separators, and this pass and the next collapse them. Two
        ' breaks give four carets, cut to two; three give six, cut to two; four give eight, which
        ' become four and then two. Ten carets become six and then four, which leaves one empty
        ' option.
        soutput = soutput.Replace("^^^^^^", "^^")
        ' Must run after the six-caret pass: run first, it would turn six carets into four instead
        ' of two.
        soutput = soutput.Replace("^^^^", "^^")
        While finished = 0
            ' Because a separator was appended at the end, the text left once no pair remains is
            ' normally the single leftover caret described below, which the final Replace drops.
            If soutput.IndexOf("^^") = -1 Then
                output2 = output2 & "</select>"
                finished = 1
            Else
                ' Takes the text before the first separator as the next item.
                option1 = soutput.Substring(0, soutput.IndexOf("^^"))
                ' Mid counts from 1 while IndexOf counts from 0, so IndexOf + 2 points at the
                ' second caret of the pair, not past it. For "Red^^Tan^^", IndexOf is 3, Mid from
                ' 5 gives "^Tan^^", and the next item comes out as "^Tan". That leading caret on
                ' every item after the first is what the Replace after the loop removes.
                soutput = Mid(soutput, soutput.IndexOf("^^") + 2)
                ' Each item is used unchanged as both the value and the visible text. Entities
                ' such as "&deg;" pass through, so the browser shows the degree sign. Items should
                ' not contain a double quote, since it would close the value attribute.
                output2 = output2 & "<option value=" & Chr(34) & option1 & Chr(34) & ">" & option1 & "</option>" & vbNewLine
            End If
        End While

        ' Strips the leading caret carried by each option after the first, and any caret the user
        ' typed, so no caret reaches the generated markup.
        output2 = output2.Replace("^", "")
        ' Each use of Form2 goes through the property, which returns the same window unless it was
        ' disposed between calls. Activate brings a window that is already open to the front, and
        ' Show makes a new or hidden one visible.
        Form2.Activate() 'display second form
        Form2.Show()
        ' Replaces whatever an earlier click wrote into the window's text box.
        Form2.TextBox1.Text = output2 'type final html into textbox1 on form2
    End Sub
    ''' <summary>
    ''' Empties both boxes but leaves selectname, nums and the combo box selection as they were.
    ''' Picking the same preset again does not change the selected index, so the handler does not
    ''' run and the boxes stay empty until another entry is chosen.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TextBox1.Text = "" 'erase text in textbox1
        TextBox2.Text = ""
    End Sub
End Class
End Namespace
