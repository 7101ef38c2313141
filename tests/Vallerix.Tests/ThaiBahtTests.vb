Imports Xunit
Imports Vallerix._function

''' <summary>
''' The amount in Thai words that the printed delivery note and receipt show.
''' </summary>
Public Class ThaiBahtTests

    <Fact>
    Public Sub ReadsBahtAndSatang()
        Assert.Equal("ศูนย์บาทถ้วน", ThaiBaht(0))
        ' The fraction is read in satang, so 0.5 baht becomes fifty satang and the text does not
        ' end in ถ้วน.
        Assert.Equal("หนึ่งพันสองร้อยสามสิบสี่บาทห้าสิบสตางค์", ThaiBaht(1234.5))
        ' A whole amount ends in ถ้วน, and a one after a tens digit is read as เอ็ด.
        Assert.Equal("ยี่สิบเอ็ดบาทถ้วน", ThaiBaht(21))
        Assert.Equal("สิบบาทห้าสตางค์", ThaiBaht(10.05))
    End Sub

    <Fact>
    Public Sub ReadsTensOnesAndMillions()
        Assert.Equal("หนึ่ง", NumberToText(1))
        Assert.Equal("สิบเอ็ด", NumberToText(11))
        Assert.Equal("หนึ่งร้อยเอ็ด", NumberToText(101))
        Assert.Equal("หนึ่งล้าน", NumberToText(1000000))
        Assert.Equal("สิบเอ็ดล้าน", NumberToText(11000000))
        Assert.Equal("สองล้านสามแสน", NumberToText(2300000))
        ' A million million has no unit of its own, so ล้าน is read twice.
        Assert.Equal("หนึ่งล้านล้าน", NumberToText(1000000000000.0))
    End Sub

End Class
