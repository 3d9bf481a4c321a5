''' <summary>
''' Shows a scheme's details text in a form whose title joins the scheme name from the constructor
''' with a title string. On Load it applies language text, then font sizing, then the title, so the
''' title uses the updated string. When Chinese is current, the language step is skipped, so scheme
''' "Backup" gives "Backup - Details".
''' </summary>
Public Class frmSchemeDetails
    Private ReadOnly _schemeName As String
    Private strWindowTitle As String = "Details"
    Public Sub New(schemeName As String, detailsText As String)
        InitializeComponent()
        _schemeName = schemeName
        txtDetails.Text = detailsText
    End Sub
    Private Sub frmSchemeDetails_Load(sender As Object, e As EventArgs) Handles Me.Load
        MultiLanguage()
        SetControlProperty()
        ApplyTitle()
    End Sub
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub MultiLanguage()
        If WMPCL.MultiLanguage.CurrentLanguage = WMPCL.MultiLanguage.LanguageType.Chinese.ToString() Then
            Exit Sub
        End If
        WMPCL.MultiLanguage.ComponentUpdateLangText(btnClose, FN_CLOSE)
        WMPCL.MultiLanguage.StringUpdateLangText(strWindowTitle, FN_SCHEME_DETAILS_TITLE)
    End Sub
    Private Sub SetControlProperty()
        WMPCL.FormSetting.SetFormAllControlsFontSize(Me)
    End Sub
    Private Sub ApplyTitle()
        Me.Text = $"{_schemeName} - {strWindowTitle}"
    End Sub
End Class
