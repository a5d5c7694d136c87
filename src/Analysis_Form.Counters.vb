Imports System.Data.OleDb
Imports ActiveLock3_6Net
Partial Public Class Analysis_Form
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public CVType As String = "" 'variables set at form level
    ''' <summary>
    ''' Shape tallies that SyllableTypeMachine only increases; each CVType adds one to exactly one
    ''' of these or to OtherSyllableShape.
    ''' </summary>
    Dim NoC As Integer = 0
    Dim NoV As Integer = 0
    Dim NoCV As Integer = 0
    Dim NoVC As Integer = 0
    Dim NoCVC As Integer = 0
    Dim OtherSyllableShape As Integer = 0
    Dim TotalSyllables As Integer = 0
    ''' <summary>
    ''' Ratios stored as Decimal; ReduplicationMachine zeroes its four and divides only when the
    ''' word count is above zero.
    ''' </summary>
    Dim FreqC As Decimal = 0.0
    Dim FreqV As Decimal = 0.0
    Dim FreqCV As Decimal = 0.0
    Dim FreqVC As Decimal = 0.0
    Dim FreqCVC As Decimal = 0.0
    Dim FreqOtherSyllableShape As Decimal = 0.0
    ''' <summary>
    ''' OneSylWords and MultiSyllabicWords are ReduplicationMachine's divisors, so 0 here leaves
    ''' those frequencies at 0.
    ''' </summary>
    Dim OneSylWords As Integer = 0
    Dim TwoSylWords As Integer = 0
    Dim ThreeSylWords As Integer = 0
    Dim FourPlusSylWords As Integer = 0
    Dim MultiSyllabicWords As Integer = 0
    Dim NoWords As Integer = 0
    Dim FreqOneSylWords As Decimal = 0.0
    Dim FreqTwoSylWords As Decimal = 0.0
    Dim FreqThreeSylWords As Decimal = 0.0
    Dim FreqFourPlusSylWords As Decimal = 0.0
    Dim FreqMultiSylWords As Decimal = 0.0
    Dim FreqMonoSylWords As Decimal = 0.0
    Dim TotalClusters As Integer = 0
    Dim InitialCCTotal As Integer = 0
    Dim InitialCCCTotal As Integer = 0
    Dim MedialCCTotal As Integer = 0
    Dim MedialCCCTotal As Integer = 0
    Dim FinalCCTotal As Integer = 0
    Dim FinalCCCTotal As Integer = 0
    Dim FreqInitialCC As Decimal = 0.0
    Dim FreqInitialCCC As Decimal = 0.0
    Dim FreqMedialCC As Decimal = 0.0
    Dim FreqMedialCCC As Decimal = 0.0
    Dim FreqFinalCC As Decimal = 0.0
    Dim FreqFinalCCC As Decimal = 0.0
    Dim FreqReduplicatedSyl As Decimal = 0.0
    Dim FreqHarmonizedConsMultiSyl As Decimal = 0.0
    Dim FreqHarmonizedConsMonoSyl As Decimal = 0.0
    Dim FreqHarmonizedVowel As Decimal = 0.0
    ''' <summary>
    ''' SyllableCounter sets this to the dots plus one in the row at RowNumber_SyllableCounter, e.g.
    ''' "ba.na" gives 2.
    ''' </summary>
    Dim NumberofSyllables As Integer = 0
    ''' <summary>
    ''' BoundaryCounter reads column 1 only for "SyllableExtractor"; any other value, such as
    ''' "SyllableExtractor1", reads column 0. VB names ignore case, so in handlers with a sender
    ''' parameter the name means that parameter.
    ''' </summary>
    Dim Sender As String = ""
    Dim NumberVowels_FilterDiphthongs_2 As Integer = 0
    ''' <summary>
    ''' Callers set this to the row before each TargetandUtteranceDefined call.
    ''' </summary>
    Dim RowNumber_TargetandUtteranceDefined As Integer = 0
    Dim Rownumber_RuleList As Integer = 0
    Dim RowNumber_CompareTargetandUtterance As Integer = 0

    Public Sub New()
        InitializeComponent()
        PassListChangesAsResets(Me.components)
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally lets the base Dispose run even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
