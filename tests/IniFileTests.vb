Imports LedTconFirmUp

Public Class IniFileTests
    <Fact>
    Public Sub WrittenValuesReadBack()
        Dim ini As New RWINIFile With {.filename = Ui.TempFile("test.ini")}
        ini.writeString("Main", "Name", "Panel A")
        ini.writeString("Main", "Ratio", "2.5")
        ini.writeString("Other", "Count", "12")
        ' Writing Ratio a second time must replace 2.5 rather than add a second key, so the reads
        ' below expect 1.5 and still exactly two keys, Name then Ratio, in the order they were
        ' first written.
        ini.writeString("Main", "Ratio", "1.5")

        Assert.Equal("Panel A", ini.GetString("Main", "Name"))
        Assert.Equal(12, ini.GetInt("Other", "Count"))
        Assert.Equal(1.5, ini.GetDouble("Main", "Ratio"))
        Dim keys() As String = Nothing
        ' GetKey, GetStringArray and GetSectionPKG each return the count and fill the arrays
        ' passed ByRef, with keys and words in the same order.
        Assert.Equal(2, ini.GetKey("Main", keys))
        Assert.Equal(New String() {"Name", "Ratio"}, keys)
        Dim words() As String = Nothing
        Assert.Equal(2, ini.GetStringArray("Main", words))
        Assert.Equal(New String() {"Panel A", "1.5"}, words)
        Assert.Equal(2, ini.GetSectionPKG("Main", keys, words))
        Assert.Equal(New String() {"Name", "Ratio"}, keys)
        Assert.Equal(New String() {"Panel A", "1.5"}, words)

        ' Missing keys and sections give the defaults.
        Assert.Equal("none", ini.GetString("Main", "Missing", "none"))
        Assert.Equal(7, ini.GetInt("Main", "Missing", 7))
        Assert.Equal(0.25, ini.GetDouble("Main", "Missing", 0.25))
        ' A missing section returns -1 instead of a count and leaves words holding only the given
        ' default.
        Assert.Equal(-1, ini.GetStringArray("Nowhere", words, "dflt"))
        Assert.Equal(New String() {"dflt"}, words)

        ' A word of Nothing removes the key, a key of Nothing the whole section.
        ini.writeString("Main", "Name", Nothing)
        Assert.Equal("none", ini.GetString("Main", "Name", "none"))
        ' Removing Name leaves the rest of the section readable.
        Assert.Equal("1.5", ini.GetString("Main", "Ratio"))
        ini.writeString("Other", Nothing, Nothing)
        Assert.Equal(-1, ini.GetStringArray("Other", words, "dflt"))
    End Sub
End Class
