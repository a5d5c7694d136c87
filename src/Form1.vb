''' <summary>
''' The main window: the speech sample, one word per row (utterance, target, comments), and the
''' values the other forms read.
''' </summary>
Public Class Form1
    ''' <summary>The grid's row count with its new-row line, as IPA_Values expects.</summary>
    Public noRows As Integer
    Public ApplicationPath As String = IO.Path.GetDirectoryName(Application.ExecutablePath)
    Public Language_Selected As String = "English"
    Public SyllableBoundariesDefined As Boolean
    Public DOBLabelOK As Boolean
    Public DOTLabelOK As Boolean
    Public AgeLabelOK As Boolean
    Public HasFileBeenSaved As Boolean
    Public EditInfoClick As Boolean

    Public ReadOnly Property Setting_ShowIPAAssistant() As Boolean
        Get
            Return False
        End Get
    End Property
    Public ReadOnly Property Setting_DefaultFolder() As String
        Get
            Return ""
        End Get
    End Property
    Public ReadOnly Property Setting_ExportFolder() As String
        Get
            Return ""
        End Get
    End Property
    Public ReadOnly Property Setting_AutoUpdate() As Boolean
        Get
            Return False
        End Get
    End Property
    Public ReadOnly Property Setting_ErrorChecking() As Boolean
        Get
            Return False
        End Get
    End Property
    Public ReadOnly Property Setting_ShowCodes() As Boolean
        Get
            Return False
        End Get
    End Property
    Public ReadOnly Property Setting_DisplayTargetCol() As Boolean
        Get
            Return True
        End Get
    End Property
    Public ReadOnly Property Setting_DisplayCommentsCol() As Boolean
        Get
            Return True
        End Get
    End Property
    Public ReadOnly Property Setting_DisplayRowNumbers() As Boolean
        Get
            Return False
        End Get
    End Property
    Public ReadOnly Property Setting_EnableIPATypingAssistant() As Boolean
        Get
            Return False
        End Get
    End Property

    Public Sub SaveSettings()
    End Sub

    Public Sub ClientInfoEvents()
    End Sub

    Public Sub Analysis()
    End Sub
End Class
