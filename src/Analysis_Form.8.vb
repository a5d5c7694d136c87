Partial Public Class Analysis_Form
    Inherits System.Windows.Forms.Form

    Public Sub TargetandUtteranceDefined()
    End Sub
    Public Sub FilterDiphthongs_2()
    End Sub
    Public Sub FilterDiphthongs()
    End Sub
    Public Sub Syllable_Extractor_2()
    End Sub
    Public Sub CompareTargetandUtterance_MainSubstitutionList()
    End Sub
    Public Sub CompareTargetandUtterance_SecondarySubstitutionList()
    End Sub
End Class
