''' <summary>
''' Checks the UTF-8 binary conversion in both directions, first through Form1's named text boxes
''' and buttons via ClickThroughForm, then through Conversor's functions directly, covering
''' multi-byte characters, loose whitespace and malformed groups.
''' </summary>
Public Class ConversorTests

    Private Shared Function ClickThroughForm(boxName As String, text As String, buttonName As String, resultName As String) As String
        Using form As New Form1()
            ' PerformClick raises Click only when the button can be selected, which needs the form
            ' shown.
            form.Show()
            form.Controls(boxName).Text = text
            DirectCast(form.Controls(buttonName), Button).PerformClick()
            Return form.Controls(resultName).Text
        End Using
    End Function

    <Fact>
    Public Sub ConverterParaBinaryButtonWritesTheBytesOfTheStringBox()
        ' Each ASCII letter is one byte, so eight characters give eight groups, e.g. "L" is 76,
        ' which is 01001100.
        Assert.Equal("01001100 01100001 01101110 01110110 01100101 01110110 01101001 01101111",
                     ClickThroughForm("txtString", "Lanvevio", "btnConverterBinary", "txtBinary"))
    End Sub

    <Fact>
    Public Sub ConverterParaStringButtonReadsTheBinaryBox()
        Assert.Equal("Oi!", ClickThroughForm("txtBinary", "01001111 01101001 00100001", "btnConverterString", "txtString"))
    End Sub

    <Fact>
    Public Sub MultiByteCharactersGoToBinaryAndBackUnchanged()
        ' "é" encodes to bytes C3 A9, so one character gives two groups.
        Assert.Equal("11000011 10101001", Conversor.StringToBinary("é", " "))
        ' Mixes two-, three- and four-byte UTF-8 sequences, so the round trip must keep multi-byte
        ' sequences intact.
        Dim text = "Olá, ação ✓ 😀"
        Assert.Equal(text, Conversor.BinaryToString(Conversor.StringToBinary(text, " ")))
    End Sub

    <Fact>
    Public Sub AnyWhitespaceSeparatesGroups()
        ' Splitting on Nothing splits on any whitespace, and RemoveEmptyEntries drops the empty
        ' pieces from leading, repeated and trailing runs.
        Assert.Equal("Oi!", Conversor.BinaryToString("  01001111   01101001" & vbCrLf & "00100001" & vbLf))
    End Sub

    <Fact>
    Public Sub AGroupThatIsNotOneBinaryByteThrows()
        ' The digit 2 is not valid in base 2.
        Assert.Throws(Of FormatException)(Function() Conversor.BinaryToString("01001111 0102"))
        ' Nine digits give 256, one more than a byte holds.
        Assert.Throws(Of OverflowException)(Function() Conversor.BinaryToString("100000000"))
    End Sub
End Class
