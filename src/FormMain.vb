' Declares the main form's controls and the shared state for page numbering, text drawing and
' label layout. The constructor builds the controls, and Dispose releases the component container
' before the base form. The fields are form-level, so every procedure of the form reads and
' changes the same values, and they keep their values between calls.
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports EO.Pdf
Imports System.Drawing.Drawing2D

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets procedures attach to these controls' events with Handles clauses.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveCleanCopyOfMergedPDFFilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents UsersGuideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelPrintAll As System.Windows.Forms.Label
    Friend WithEvents LabelPrintNext As System.Windows.Forms.Label
    Friend WithEvents LabelMerge As System.Windows.Forms.Label
    Friend WithEvents LabelBrowse As System.Windows.Forms.Label
    Friend WithEvents LabelOmit As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar

    'DECLARATIONS:
    'variables common to (at least 2 or more) procedures:

    Dim OutputString As String = "1"
    Dim TempString As String = ""
    Dim TempString2 As String = ""
    Dim TempString3 As String = ""
    Dim TempString4 As String = ""
    Dim TempString5 As String = ""
    Dim TempString6 As String = ""

    ''' <summary>
    ''' InchesFromTop and TempNumber both start at 10.5.
    ''' </summary>
    Dim PaperLength As Single = 1099
    Dim InchesFromTop As Single = 10.5
    Dim InchesFromTopAsString As String
    Dim TempNumber As Single = 10.5

    Dim Drawfont As New Font("Arial", 12, FontStyle.Bold)

    Dim TextSize As Size
    Dim TextSizePDF As Size
    Dim TextWidth As Integer = 10
    Dim TextWidthPDF As Integer = 10
    Dim TextHeight As Integer = 10
    Dim TextHeightPDF As Integer = 10
    Dim FontHeightPrinter As Single = 18.398
    Dim Drawbrushcolor As Color = Color.Black
    Dim Drawpoint As New PointF

    Dim BeginningPageNumber As Integer = 1
    Dim BeginningPageNumberAsString As String
    ''' <summary>
    ''' The letter is held both as a Char and as its character code: "a" is code 97, so the two
    ''' defaults agree.
    ''' </summary>
    Dim BeginningPageLetterAsCharacter As Char = "a"
    Dim BeginningPageLetterAsInteger As Integer = 97
    Dim BeginningPageNumberAsOdd As Boolean
    Dim BeginningPageLetterAsIntegerAsOdd As Boolean
    Dim EndingPageNumber As Integer = 1
    Dim EndingPageNumberAsString As String
    Dim EndingPageLetterAsCharacter As Char = "a"
    Dim EndingPageLetterAsInteger As Integer = 97
    Dim PageNumberIncrement As Integer = 1
    Dim PageNumberIncrementAsString As String

    Dim NumberFieldDigits As Integer = 6
    Dim NumberFieldDigitsAsString As String

    Dim TopMargin As Integer = 10
    Dim LeftMargin As Integer = 10

    Dim ContinueFlag As Boolean = False
    Dim IncreaseNumberFlag As Boolean = True


    Dim BeginningLabelNumber As Integer = 1
    Dim LabelRowNumber As Integer = 1
    Dim LabelColumnNumber As Integer = 1
    Dim LabelNumber As Integer = 1
    ''' <summary>
    ''' The label defaults fit together: 4 columns times 20 rows gives the 80 labels per page.
    ''' </summary>
    Dim LabelsPerPage As Integer = 80
    Dim LabelHeightInPixels As Integer = 50
    Dim LabelWidthInPixels As Integer = 175
    Dim LabelsSpaceBetween As Integer = 25
    Dim LabelColumns As Integer = 4
    Dim LabelRows As Integer = 20

    ''' <summary>
    ''' These flags have no As clause, so as fields they are typed Object, holding Boolean values.
    ''' </summary>
    Dim ValidBeginningNumberFlag = True
    Dim ValidEndingNumberFlag = True
    Dim ValidBeginningLetterFlag = True
    Dim ValidEndingLetterFlag = True
    Dim ValidPageNumberIncrementFlag = True
    Dim ValidTopMarginFlag = True
    Dim BottomPageBoundary As Integer
    Dim LeftPageBoundary As Integer
    Dim VerticalOffset As Single
    Dim HorizontalOffset As Single
    Dim TotalPagesInPDFFile As Integer

    ''' <summary>
    ''' InitializeComponent runs first, so the controls exist before any other code touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is True, the call comes from Dispose rather than the finalizer, so
        ' managed components may still be released. Components stays Nothing when no container was
        ' created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both cases, so the form's own resources are released too.
        MyBase.Dispose(disposing)
    End Sub
End Class
