''' <summary>
''' Edits the spatial resolution item of the data summary and keeps the unit and type combo boxes
''' tied to the resolution text. Changes to the resolution or denominator entry refresh cached
''' initial values from the child controls. A filled resolution then restores those values, while an
''' empty one blanks both combos, as does loading the XML node for a document not read from a file.
''' </summary>
Public Class uc概要_空間解像度

  Public Const CNST_TITLE As String = "空間解像度"
  Public Const CNST_BUNRUI As String = "データの概要"
  
  Private _TaniInitValue As String
  Private _SyuruiInitValue As String

  Public Sub New()

    ' この呼び出しは、Windows フォーム デザイナで必要です。
    InitializeComponent()

    ' InitializeComponent() 呼び出しの後で初期化を追加します。
    titleValue = CNST_TITLE
    BunruiValue = CNST_BUNRUI

    createChildControlCommonList()

  End Sub

  Public Overrides Sub SetXmlNode(ByRef xmlDoc As clsXmlDocment)
    MyBase.SetXmlNode(xmlDoc)

    If ucKaizodo.txtText.Text = "" AndAlso xmlDoc.isFileLoaded = False Then
      ucTani.cmbCombo.SelectedIndex = -1
      ucTani.cmbCombo.Text = ""
      ucSyurui.cmbCombo.SelectedIndex = -1
      ucSyurui.cmbCombo.Text = ""
    End If
  End Sub

  Private Sub ucKaizodo_EntryChange(sender As Object, e As entryEventArgs) Handles ucKaizodo.EntryChange

    getInitailzeValue()

    If ucKaizodo.txtText.Text <> "" Then
      ucTani.setValue(_TaniInitValue)
      ucSyurui.setValue(_SyuruiInitValue)
    Else
      ucTani.cmbCombo.SelectedIndex = -1
      ucTani.cmbCombo.Text = ""
      ucSyurui.cmbCombo.SelectedIndex = -1
      ucSyurui.cmbCombo.Text = ""
    End If

  End Sub

  Private Sub ucBunbo_EntryChange(sender As Object, e As entryEventArgs) Handles ucBunbo.EntryChange

    getInitailzeValue()

  End Sub

  ''' <summary>
  ''' Only non-empty initial values replace the cache, so the last non-empty value for unit and type
  ''' is kept.
  ''' </summary>
  Private Sub getInitailzeValue()

    If ucTani.AddPropInitializeValue <> "" Then
      _TaniInitValue = ucTani.AddPropInitializeValue
    End If
    If ucSyurui.AddPropInitializeValue <> "" Then
      _SyuruiInitValue = ucSyurui.AddPropInitializeValue
    End If

  End Sub


End Class
