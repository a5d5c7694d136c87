''' <summary>
''' The report: repertoires, statistics, substitutions and word lists of the analysis.
''' </summary>
Public Class Form3
    Public OriginalPositionConsPanel As Point
    Public OriginalPositionVowelPanel As Point
    Public OriginalPositionClusterPanel As Point
    Public OriginalPanelStatsPanel As Point

    Public Sub Populate_Matrix()
    End Sub
    Public Sub Statistics_Analyses()
    End Sub
    Public Sub Fill_PhonemeSubstitutionTable()
    End Sub
    Public Sub ClusterSubstitutions()
    End Sub
    Public Sub CompleteWordList()
    End Sub
    Public Sub WordListClusters()
    End Sub
    Public Sub WordListSyllableShapes()
    End Sub
    Public Sub WordListMono()
    End Sub
    Public Sub WordListMulti()
    End Sub
    Public Sub WordListHarmony()
    End Sub
End Class
