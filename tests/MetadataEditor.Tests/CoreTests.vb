''' <summary>
''' Checks clsInitializer in two ways. The first test runs schema-validation messages through
''' replaceMessage, once under the "XmlSchemeCheckResult" mode and once under another mode. The
''' second builds initData rows against a clsXmlDocment template. It then reads the definitions,
''' code lists and parent-value lists that the initializer loaded from its files.
''' </summary>
Public Class CoreTests
    <Fact>
    Public Sub MessageRulesRewriteByTheirMode()
        Dim initializer As New clsInitializer
        Assert.True(initializer.isInitialized)
        Dim check = "XmlSchemeCheckResult"
        Assert.Equal("[contact]に必須の項目[role]がありません。", initializer.replaceMessage(check, "The element 'contact' in namespace 'http://zgate.gsi.go.jp/ch/jmp/' has incomplete content. List of possible elements expected: 'role' in namespace 'http://zgate.gsi.go.jp/ch/jmp/'."))
        ' An element message that none of these rewrites match keeps its wording, but the
        ' namespace phrase is dropped from it.
        Assert.Equal("The element 'x' has text.", initializer.replaceMessage(check, "The element 'x' in namespace 'http://zgate.gsi.go.jp/ch/jmp/' has text."))
        Assert.Equal("メタデータの要素がありません。", initializer.replaceMessage(check, "Root element is missing."))
        ' Under any mode other than "XmlSchemeCheckResult", the same message comes back unchanged.
        Assert.Equal("Root element is missing.", initializer.replaceMessage("Other", "Root element is missing."))
    End Sub

    <Fact>
    Public Sub FieldDefinitionsReadTheirColumnsAndGroups()
        Dim initializer As New clsInitializer
        Dim template As New clsXmlDocment(initializer)
        ' The path columns (the third and the seventh) each lose their first segment. The second
        ' column " 任意 " has spaces around it and still gives mustPictureVisible False. The ninth
        ' column "false" gives enabeld False. groupTag is the tag's parent path, and groupCount is
        ' 5 here.
        Dim field As New initData({"9", " 任意 ", "メタデータ/お問合せ先/役割", "役割", "", "", "MD_Metadata/identificationInfo/MD_DataIdentification/pointOfContact/role", "", "false"}, template)
        Assert.Equal("お問合せ先/役割", field.xmlTagJapanese)
        Assert.Equal("identificationInfo/MD_DataIdentification/pointOfContact/role", field.xmlTag)
        Assert.False(field.mustPictureVisible)
        Assert.False(field.enabeld)
        Assert.Equal("identificationInfo/MD_DataIdentification/pointOfContact", field.groupTag)
        Assert.Equal(5, field.groupCount)

        ' This row has seven columns and an empty second column. mustPictureVisible becomes Null,
        ' enabeld falls back to True and there is no group tag.
        Dim alone As New initData({"10", "", "", "", "", "", "MD_Metadata/contact/role"}, template)
        Assert.Null(alone.mustPictureVisible)
        Assert.True(alone.enabeld)
        Assert.Equal("", alone.groupTag)

        ' Lookups take the full path with its MD_Metadata prefix, and the result's no is its row
        ' number. The path on the next line returns Nothing.
        Assert.Equal("27", initializer.getInitDataKeyIsTagName("MD_Metadata/identificationInfo/MD_DataIdentification/extent/geographicElement/EX_GeographicBoundingBox/westBoundLongitude").no)
        Assert.Null(initializer.getInitDataKeyIsTagName("identificationInfo/MD_DataIdentification/pointOfContact"))
        Assert.Equal({"jpn", "日本語"}, {initializer.createCodeList("LanguageCode.csv")(0).code, initializer.createCodeList("LanguageCode.csv")(0).value})
        Assert.Null(initializer.createCodeList("Prefecture.csv")(0).code)
        Assert.Equal("2011-10-21", initializer.createParentValueList("LawDate.csv")("2011年10月21日改正の測量法施行令（昭和24年政令第322号）"))
    End Sub
End Class
