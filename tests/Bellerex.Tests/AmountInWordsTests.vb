''' <summary>
''' CLayer.AmountInWords, the bill's total in words, as the code spells and spaces it.
''' </summary>
Public Class AmountInWordsTests
    <Fact>
    Public Sub PaiseHundredsThousandsAndLakhs()
        Assert.Equal("Seventy Five Paise  Only.", CLayer.AmountInWords(0.75))
        Assert.Equal("One Hundred And  Ten Rupees  Only.", CLayer.AmountInWords(110))
        Assert.Equal("One Thousand  And  Five Rupees  Only.", CLayer.AmountInWords(1005))
        Assert.Equal("Two Lakhs Fifty  Thousand Rupees  Only.", CLayer.AmountInWords(250000))
        Assert.Equal("Twelve Lakhs Theirtye Four Thousand Five Hundred And  Sixty Seven Rupees Eighty Nine Paise  Only.", CLayer.AmountInWords(1234567.89))
    End Sub
End Class
