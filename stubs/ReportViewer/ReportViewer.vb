' Stand-in for the ReportViewer control of Microsoft.Reporting.WinForms, which no registry here
' serves. It reads no report layout (.rdlc): it shows what the report was given, its parameters
' and the rows of each data source, as text.

''' <summary>
''' Shows the content of its LocalReport in a read-only text box when RefreshReport is called.
''' </summary>
Public Class ReportViewer
    Inherits UserControl

    Private ReadOnly mText As New TextBox
    Private mLocalReport As New LocalReport

    Public Sub New()
        mText.Multiline = True
        mText.ReadOnly = True
        mText.WordWrap = False
        mText.ScrollBars = ScrollBars.Both
        mText.Font = New Font(FontFamily.GenericMonospace, 9)
        mText.Dock = DockStyle.Fill
        Controls.Add(mText)
    End Sub

    Public ReadOnly Property LocalReport As LocalReport
        Get
            Return mLocalReport
        End Get
    End Property

    ' The toolbar switches the designers set; this stand-in has no toolbar.
    Public Property ShowBackButton As Boolean = True
    Public Property ShowDocumentMapButton As Boolean = True
    Public Property ShowExportButton As Boolean = True
    Public Property ShowFindControls As Boolean = True
    Public Property ShowPromptAreaButton As Boolean = True
    Public Property ShowRefreshButton As Boolean = True
    Public Property ShowStopButton As Boolean = True

    ''' <summary>Shows the report's current parameters and data.</summary>
    Public Sub RefreshReport()
        mText.Text = String.Join(vbCrLf, mLocalReport.ContentLines())
    End Sub

    ''' <summary>Drops the report (a new, empty LocalReport) and clears the view.</summary>
    Public Sub Reset()
        mLocalReport = New LocalReport
        mText.Text = ""
    End Sub

End Class
