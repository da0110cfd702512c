''' <summary>
''' Values shared between the main window and its dialogs.
''' </summary>
Module Module1

    ' The wizard page to show next: 1 to 4, 0 when finished, below 0 when stopped.
    Public WizFlg As Integer

    ' The document that Form_report shows.
    Public ReportTxt_old As String

    ' A work area for text copied from the wizard.
    Public ReportTxt_new As String

End Module
