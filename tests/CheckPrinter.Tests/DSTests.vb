''' <summary>
''' Round-trips a filled DS through WriteXml to a string and ReadXml back, then checks the template
''' names, IDs, picture bytes and Type (stored as the TypeForm value as an integer), plus a cheque
''' price and bank fields. The second template reads back with ID 2, and a row added after loading
''' gets 3, one past the highest ID read.
''' </summary>
Public Class DSTests

    <Fact>
    Public Sub TemplatesAndFormDataSurviveWriteXmlAndReadXml()
        Dim Ds As New DS()
        Ds.CheckTemplate.AddCheckTemplateRow("فرم واگذاری", New Byte() {1, 2, 3}, "<rpt/>", TypeForm.FormVariz)
        Ds.CheckTemplate.AddCheckTemplateRow("فرم برداشت", Nothing, "<rpt2/>", TypeForm.FormBardasht)
        Ds.CheckInfo.AddCheckInfoRow("123456", "1403/05/01", "1001", "ملی", "12", "مرکزی", 2500000D)
        Ds.BankInfo.AddBankInfoRow("1001", "جاری", "علی", "مرکزی", "12", "1403/04/30", "رضا", "0912", "0012345678", "1234567890")
        Dim Xml As New StringWriter()
        Ds.WriteXml(Xml)

        Dim Back As New DS()
        Back.ReadXml(New StringReader(Xml.ToString()))
        Assert.Equal(2, Back.CheckTemplate.Count)
        Assert.Equal("فرم برداشت", Back.CheckTemplate(1).Name)
        Assert.Equal(2S, Back.CheckTemplate(1).ID)
        Assert.Equal(CInt(TypeForm.FormBardasht), Back.CheckTemplate(1).Type)
        Assert.Equal(New Byte() {1, 2, 3}, Back.CheckTemplate(0).Pic)
        Assert.Equal(2500000D, Back.CheckInfo(0).Price)
        Assert.Equal("مرکزی", Back.CheckInfo(0).NameShobe)
        Assert.Equal("0012345678", Back.BankInfo(0).CodeMeli)
        ' A new template after loading goes on from the highest ID read.
        Assert.Equal(3S, Back.CheckTemplate.AddCheckTemplateRow("فرم واریز", Nothing, "", TypeForm.FormVariz).ID)
    End Sub

End Class
