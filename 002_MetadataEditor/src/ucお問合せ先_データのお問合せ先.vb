' The section edits a data inquiry contact and holds five identical contact panels. The
' constructor sets the section's title and category. It then gives every field control on each
' panel the same string number from 77 to 92. Two selector controls per panel also get their own
' number and a comma-separated list of the field numbers they cover. Once all panels are numbered
' it calls createChildControlCommonList. The copy button finds the metadata inquiry section
' registered in formPanels and copies its first panel's values into this section's first panel.
Partial Public Class ucお問合せ先_データのお問合せ先

    ''' <summary>
    ''' Heading text for the section, stored into titleValue by the constructor.
    ''' </summary>
    Public Const CNST_TITLE = "データのお問合せ先"
    ''' <summary>
    ''' Category text, stored into BunruiValue by the constructor.
    ''' </summary>
    Public Const CNST_BUNRUI = "お問合せ先"

    Public Sub New()
        MyBase.New()

        'Windows フォーム デザイナでは、このコールが必要です。
        InitializeComponent()

        Me.titleValue = CNST_TITLE
        Me.BunruiValue = CNST_BUNRUI

        ' Each panel receives the same numbers, so the same field number appears in all five
        ' panels; the numbers alone do not tell one panel's fields from another's.
        With Me.Ucお問合せ先_メタデータのお問合せ先_パネル1
            .ucSekinisya.AddPropControlNo = "77"
            .ucSosikimei.AddPropControlNo = "78"
            .ucYakuwarimei.AddPropControlNo = "79"
            .ucYakuwari.AddPropControlNo = "80"
            .UcTel.AddPropControlNo = "81"
            .ucFax.AddPropControlNo = "82"
            .ucAddress.AddPropControlNo = "83"
            .ucCity.AddPropControlNo = "84"
            .ucPref.AddPropControlNo = "85"
            .ucZip.AddPropControlNo = "86"
            .ucCountry.AddPropControlNo = "87"
            .ucMail.AddPropControlNo = "88"
            .ucURL.AddPropControlNo = "89"
            .ucURLDescription.AddPropControlNo = "90"
            .ucAnnai.AddPropControlNo = "91"
            .ucTebiki.AddPropControlNo = "92"
            ' UcSelect1 is numbered 2011 and its comma-separated list names fields 77, 78 and 79,
            ' the first three field numbers assigned above.
            .UcSelect1.AddPropControlNo = "2011"
            .UcSelect1.AddPropSelectControls = "77,78,79"
            ' UcSelect2's list holds eleven numbers, 81 to 92 without 87; together with
            ' UcSelect1's list, fields 80 and 87 are in neither selector's list.
            .UcSelect2.AddPropControlNo = "2018"
            .UcSelect2.AddPropSelectControls = "81,82,83,84,85,86,88,89,90,91,92"
        End With
        ' Panels 2 to 5 repeat panel 1's assignments value for value; a change in one block must
        ' be repeated in all five to keep the panels alike.
        With Me.Ucお問合せ先_メタデータのお問合せ先_パネル2
            .ucSekinisya.AddPropControlNo = "77"
            .ucSosikimei.AddPropControlNo = "78"
            .ucYakuwarimei.AddPropControlNo = "79"
            .ucYakuwari.AddPropControlNo = "80"
            .UcTel.AddPropControlNo = "81"
            .ucFax.AddPropControlNo = "82"
            .ucAddress.AddPropControlNo = "83"
            .ucCity.AddPropControlNo = "84"
            .ucPref.AddPropControlNo = "85"
            .ucZip.AddPropControlNo = "86"
            .ucCountry.AddPropControlNo = "87"
            .ucMail.AddPropControlNo = "88"
            .ucURL.AddPropControlNo = "89"
            .ucURLDescription.AddPropControlNo = "90"
            .ucAnnai.AddPropControlNo = "91"
            .ucTebiki.AddPropControlNo = "92"
            .UcSelect1.AddPropControlNo = "2011"
            .UcSelect1.AddPropSelectControls = "77,78,79"
            .UcSelect2.AddPropControlNo = "2018"
            .UcSelect2.AddPropSelectControls = "81,82,83,84,85,86,88,89,90,91,92"
        End With
        With Me.Ucお問合せ先_メタデータのお問合せ先_パネル3
            .ucSekinisya.AddPropControlNo = "77"
            .ucSosikimei.AddPropControlNo = "78"
            .ucYakuwarimei.AddPropControlNo = "79"
            .ucYakuwari.AddPropControlNo = "80"
            .UcTel.AddPropControlNo = "81"
            .ucFax.AddPropControlNo = "82"
            .ucAddress.AddPropControlNo = "83"
            .ucCity.AddPropControlNo = "84"
            .ucPref.AddPropControlNo = "85"
            .ucZip.AddPropControlNo = "86"
            .ucCountry.AddPropControlNo = "87"
            .ucMail.AddPropControlNo = "88"
            .ucURL.AddPropControlNo = "89"
            .ucURLDescription.AddPropControlNo = "90"
            .ucAnnai.AddPropControlNo = "91"
            .ucTebiki.AddPropControlNo = "92"
            .UcSelect1.AddPropControlNo = "2011"
            .UcSelect1.AddPropSelectControls = "77,78,79"
            .UcSelect2.AddPropControlNo = "2018"
            .UcSelect2.AddPropSelectControls = "81,82,83,84,85,86,88,89,90,91,92"
        End With
        With Me.Ucお問合せ先_メタデータのお問合せ先_パネル4
            .ucSekinisya.AddPropControlNo = "77"
            .ucSosikimei.AddPropControlNo = "78"
            .ucYakuwarimei.AddPropControlNo = "79"
            .ucYakuwari.AddPropControlNo = "80"
            .UcTel.AddPropControlNo = "81"
            .ucFax.AddPropControlNo = "82"
            .ucAddress.AddPropControlNo = "83"
            .ucCity.AddPropControlNo = "84"
            .ucPref.AddPropControlNo = "85"
            .ucZip.AddPropControlNo = "86"
            .ucCountry.AddPropControlNo = "87"
            .ucMail.AddPropControlNo = "88"
            .ucURL.AddPropControlNo = "89"
            .ucURLDescription.AddPropControlNo = "90"
            .ucAnnai.AddPropControlNo = "91"
            .ucTebiki.AddPropControlNo = "92"
            .UcSelect1.AddPropControlNo = "2011"
            .UcSelect1.AddPropSelectControls = "77,78,79"
            .UcSelect2.AddPropControlNo = "2018"
            .UcSelect2.AddPropSelectControls = "81,82,83,84,85,86,88,89,90,91,92"
        End With
        With Me.Ucお問合せ先_メタデータのお問合せ先_パネル5
            .ucSekinisya.AddPropControlNo = "77"
            .ucSosikimei.AddPropControlNo = "78"
            .ucYakuwarimei.AddPropControlNo = "79"
            .ucYakuwari.AddPropControlNo = "80"
            .UcTel.AddPropControlNo = "81"
            .ucFax.AddPropControlNo = "82"
            .ucAddress.AddPropControlNo = "83"
            .ucCity.AddPropControlNo = "84"
            .ucPref.AddPropControlNo = "85"
            .ucZip.AddPropControlNo = "86"
            .ucCountry.AddPropControlNo = "87"
            .ucMail.AddPropControlNo = "88"
            .ucURL.AddPropControlNo = "89"
            .ucURLDescription.AddPropControlNo = "90"
            .ucAnnai.AddPropControlNo = "91"
            .ucTebiki.AddPropControlNo = "92"
            .UcSelect1.AddPropControlNo = "2011"
            .UcSelect1.AddPropSelectControls = "77,78,79"
            .UcSelect2.AddPropControlNo = "2018"
            .UcSelect2.AddPropSelectControls = "81,82,83,84,85,86,88,89,90,91,92"
        End With

        ' Called once, after all five panels carry their numbers, so whatever it collects from the
        ' child controls is built after the numbers are in place.
        createChildControlCommonList()

    End Sub

    ''' <summary>
    ''' Copying runs one way only, from the metadata inquiry section into this section.
    ''' </summary>
    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click

        ' The key string must match the name under which the metadata inquiry section was
        ' registered in formPanels; the result is held as ucCommon so getChildControl can be
        ' called on it.
        Dim ucCom As ucCommon = Me.formPanels.Panels("お問合せ先_メタデータのお問合せ先")
        Dim uc = CType(ucCom, ucお問合せ先_メタデータのお問合せ先)

        ' Only panel 1 is copied: the source child is looked up by its control name, cast to
        ' ucPanelCommon and handed to this section's panel 1 copyValue, while panels 2 to 5 keep
        ' their current values.
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.copyValue(CType(ucCom.getChildControl("Ucお問合せ先_メタデータのお問合せ先_パネル1"), ucPanelCommon))
    End Sub
End Class
