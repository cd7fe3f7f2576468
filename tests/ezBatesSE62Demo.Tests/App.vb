Imports System.ComponentModel
Imports System.Reflection

''' <summary>
''' Runs the program as its start does (My.MyApplication.Main), one fresh run for each test, on a
''' UI thread of its own, and does there what a user does: set controls, click, and answer the
''' modal dialogs that open. My.Forms keeps default instances per thread, so the forms are touched
''' on that thread only.
''' </summary>
Public MustInherit Class App
    Implements IDisposable

    Private UiThread As Thread
    Protected Main As FormMain

    Protected Sub New()
        Dim Shown As New ManualResetEventSlim()
        ' The start command runs the program from its output folder.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        UiThread = New Thread(
            Sub()
                Dim Idle As EventHandler = Nothing
                Idle = Sub()
                           Dim Form = Application.OpenForms.OfType(Of FormMain)().FirstOrDefault()
                           If Form Is Nothing OrElse Not Form.LabelCopyright.Text.Contains("2009") Then Return
                           RemoveHandler Application.Idle, Idle
                           Main = Form
                           Shown.Set()
                       End Sub
                AddHandler Application.Idle, Idle
                ezBates_SE_6._2_Demo.My.MyApplication.Main(New String() {})
            End Sub)
        UiThread.SetApartmentState(ApartmentState.STA)
        UiThread.IsBackground = True
        UiThread.Start()
        Assert.True(Shown.Wait(30000), "FormMain did not open and activate")
    End Sub

    ''' <summary>True once the program's message loop has ended.</summary>
    Protected Function Ended() As Boolean
        Return UiThread.Join(10000)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If UiThread.IsAlive Then
            Main.BeginInvoke(New Action(AddressOf Application.Exit))
            Ended()
        End If
    End Sub

    Protected Function [On](Of T)(ByVal work As Func(Of T)) As T
        Return CType(Main.Invoke(work), T)
    End Function

    Protected Sub [On](ByVal work As Action)
        Main.Invoke(work)
    End Sub

    ''' <summary>Starts work that may open modal dialogs; Finish waits for it.</summary>
    Protected Function Begin(ByVal work As Action) As IAsyncResult
        Return Main.BeginInvoke(work)
    End Function

    Protected Function Click(ByVal target As Button) As IAsyncResult
        Return Begin(AddressOf target.PerformClick)
    End Function

    Protected Function Click(ByVal target As ToolStripItem) As IAsyncResult
        Return Begin(AddressOf target.PerformClick)
    End Function

    Protected Sub Finish(ByVal pending As IAsyncResult)
        Assert.True(pending.AsyncWaitHandle.WaitOne(60000), "the click's handler did not finish")
        Main.EndInvoke(pending)
    End Sub

    ''' <summary>Waits for a modal window other than FormMain and returns it.</summary>
    Protected Function Dialog() As Form
        For Attempt = 1 To 300
            Dim Found = [On](Function() Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f IsNot Main AndAlso f.Visible))
            If Found IsNot Nothing Then Return Found
            Thread.Sleep(100)
        Next
        Throw New Xunit.Sdk.XunitException("no dialog opened")
    End Function

    ''' <summary>Waits for the next dialog and presses its button with the given text.</summary>
    Protected Function Answer(Optional ByVal button As String = "OK") As Form
        Dim Window = Dialog()
        [On](Sub() Window.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick())
        For Attempt = 1 To 100
            If Not [On](Function() Window.Visible) Then Exit For
            Thread.Sleep(50)
        Next
        Return Window
    End Function

    ''' <summary>Waits for a message box, presses OK and returns its message.</summary>
    Protected Function Message() As String
        Dim Box = Dialog()
        Dim Text = CStr(Box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Box))
        [On](Sub() Box.Controls.OfType(Of Button)().First().PerformClick())
        Return Text
    End Function

    ''' <summary>Types a path (or several, each in quotes) into a file dialog and presses its button.</summary>
    Protected Sub ChooseFiles(ByVal names As String, ByVal button As String)
        Dim Window = Dialog()
        [On](Sub() Window.Controls.OfType(Of ComboBox)().First(Function(c) c.Text = "").Text = names)
        [On](Sub() Window.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick())
    End Sub

    Protected Function Text(ByVal control As Control) As String
        Return [On](Function() control.Text)
    End Function

    Protected Sub SetText(ByVal control As Control, ByVal value As String)
        [On](Sub() control.Text = value)
    End Sub

    ''' <summary>
    ''' Paper numbering from the given range, 5 inches from the bottom and centred: Mono's printer
    ''' graphics place text one program unit (1/100 inch) per point, so the stamp has to stay within
    ''' the page's size in points to be printed.
    ''' </summary>
    Protected Sub Paper(Optional ByVal beginning As String = "1", Optional ByVal ending As String = "")
        [On](Sub()
                 Main.MaskedTextBoxInchesFromBottom.Text = "0500"
                 Main.RadioButtonCenterOdd.Checked = True
                 Main.RadioButtonCenterEven.Checked = True
                 Main.MaskedTextBoxBeginningPageNumber.Text = beginning
                 Main.MaskedTextBoxEndingPageNumber.Text = ending
             End Sub)
    End Sub

    ''' <summary>Clicks a print button and confirms the print dialog.</summary>
    Protected Sub Print(ByVal button As Button)
        Dim Pending = Click(button)
        Answer("OK")
        Finish(Pending)
    End Sub

    Protected Sub PrintNext()
        Print(Main.ButtonPrintNext)
    End Sub

    Protected Sub PrintAll()
        Print(Main.ButtonPrintAll)
    End Sub

    ''' <summary>Clicks a label in the open label dialog, as a user picks the first label.</summary>
    Protected Sub PickLabel(ByVal window As Form, ByVal number As Integer)
        [On](Sub()
                 Dim Label = window.Controls.Find("TextBox" & number, True).Single()
                 GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Label, {EventArgs.Empty})
             End Sub)
    End Sub

    ''' <summary>Clicks a print button with a label sheet chosen, picks the first label and prints.</summary>
    Protected Sub PrintLabels(ByVal button As Button, ByVal firstLabel As Integer)
        Dim Pending = Click(button)
        PickLabel(Dialog(), firstLabel)
        Answer("Print")
        Answer("OK")
        Finish(Pending)
    End Sub
End Class
