Imports System.IO

Public Class RegelnTests
    <Fact>
    Public Sub NumInputCheck_LiestPunktKommaUndFormatNumber_HaeltDenBereich()
        ' NumInputCheck takes the text and its bounds as strings. It reads a dot or a comma as the
        ' decimal sign, and it accepts FormatNumber's grouped output as well as "1.000,00".
        Dim c As New clsNumInputCheck
        Assert.Equal(0.4, c.NumInputCheck("0.4", "0", "10"))
        Assert.Equal(1.1, c.NumInputCheck("1,1", "0", "10"))
        Assert.Equal(1000.0, c.NumInputCheck(FormatNumber(1000, 2), "0", "100000"))
        Assert.Equal(1000.0, c.NumInputCheck("1.000,00", "0", "100000"))
        ' Values outside the range are clamped: "0.01" gives the minimum 0.1, and "7" gives the
        ' maximum 3. Empty or non-numeric text also falls back to the minimum.
        Assert.Equal(0.1, c.NumInputCheck("0.01", "0.1", "3"))
        Assert.Equal(3.0, c.NumInputCheck("7", "0.1", "3"))
        Assert.Equal(0.1, c.NumInputCheck("", "0.1", "3"))
        Assert.Equal(0.1, c.NumInputCheck("abc", "0.1", "3"))
    End Sub

    <Fact>
    Public Sub Ini_SetztErsetztUndLiest_DefaultWoEtwasFehlt()
        Dim Datei As String = Path.GetTempFileName()
        ' The temp file is deleted at once, so the first read finds no file and returns the
        ' default.
        File.Delete(Datei)
        Assert.Equal("leer", iniGet("A", "x", "leer", Datei))
        iniSet("A", "x", "1", Datei)
        iniSet("B", "y", "2", Datei)
        iniSet("A", "z", "3", Datei)
        iniSet("A", "x", "4", Datei)
        ' Replacing x keeps its place, a new key is appended to its own section, and a new section
        ' goes to the end.
        Assert.Equal({"[A]", "x=4", "z=3", "[B]", "y=2"}, File.ReadAllLines(Datei))
        ' Section and key names match regardless of case, while a missing section or a key missing
        ' from its section gives the default.
        Assert.Equal("2", iniGet("b", "Y", "", Datei))
        Assert.Equal("leer", iniGet("C", "x", "leer", Datei))
        Assert.Equal("leer", iniGet("B", "x", "leer", Datei))
        File.Delete(Datei)
    End Sub
End Class
