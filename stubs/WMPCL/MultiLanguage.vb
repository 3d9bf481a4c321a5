' Stand-in for the MultiLanguage part of the WMPCL library, written here from SuperCopy's calls.
' The texts of a language are read from "<language>.lng" beside the program, one "id=text" a line.
Public Module MultiLanguage

    Public Enum LanguageType
        English
        Chinese
    End Enum

    Public Property CurrentLanguage As String = LanguageType.English.ToString()

    Private ReadOnly languageTexts As New Dictionary(Of String, Dictionary(Of Integer, String))

    ''' <summary>Replaces text with the current language's text for id; leaves it when the language has none.</summary>
    Public Sub StringUpdateLangText(ByRef text As String, id As Integer)
        Dim found As String = Nothing
        If CurrentTexts().TryGetValue(id, found) Then text = found
    End Sub

    ''' <summary>The same for the Text of a control, column or other component.</summary>
    Public Sub ComponentUpdateLangText(component As Object, id As Integer)
        Dim text As String = component.Text
        StringUpdateLangText(text, id)
        component.Text = text
    End Sub

    Private Function CurrentTexts() As Dictionary(Of Integer, String)
        Dim texts As Dictionary(Of Integer, String) = Nothing
        If languageTexts.TryGetValue(CurrentLanguage, texts) Then Return texts
        texts = New Dictionary(Of Integer, String)
        Dim languageFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, CurrentLanguage & ".lng")
        If File.Exists(languageFile) Then
            For Each line As String In File.ReadAllLines(languageFile)
                Dim parts As String() = line.Split(New Char() {"="c}, 2)
                Dim id As Integer
                If parts.Length = 2 AndAlso Integer.TryParse(parts(0), id) Then texts(id) = parts(1)
            Next
        End If
        languageTexts(CurrentLanguage) = texts
        Return texts
    End Function

End Module
