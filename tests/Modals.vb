Imports System.Reflection

''' <summary>
''' Answers the program's modal windows in a test, so that no test waits on one: while an action
''' runs, each modal window that opens is noted (caption, and a message box's text), handed to the
''' next answer in line, and closed if the answer left it open.
''' </summary>
Friend Class Modals
    Public ReadOnly Seen As New List(Of String)
    Private ReadOnly m_oAnswers As Queue(Of Action(Of Form))

    Public Sub New(ParamArray vaAnswers() As Action(Of Form))
        m_oAnswers = New Queue(Of Action(Of Form))(vaAnswers)
    End Sub

    Public Sub Run(ByVal vAction As Action)
        Dim oTimer As New Timer With {.Interval = 100}
        Dim bBusy As Boolean = False
        AddHandler oTimer.Tick,
            Sub()
                If bBusy Then Return
                bBusy = True
                Try
                    For Each oForm As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                        Seen.Add(Describe(oForm))
                        Dim oAnswer As Action(Of Form) = If(m_oAnswers.Count > 0, m_oAnswers.Dequeue(), Nothing)
                        If oAnswer IsNot Nothing Then oAnswer(oForm)
                        If Not oForm.IsDisposed AndAlso oForm.Visible Then oForm.Close()
                    Next
                Finally
                    bBusy = False
                End Try
            End Sub
        oTimer.Start()
        Try
            vAction()
        Finally
            oTimer.Stop()
            oTimer.Dispose()
        End Try
    End Sub

    Private Shared Function Describe(ByVal voForm As Form) As String
        Dim oText As FieldInfo = voForm.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If oText Is Nothing Then Return voForm.Text
        Return voForm.Text & ": " & CStr(oText.GetValue(voForm))
    End Function

    ''' <summary>Answers a folder or file dialog with the given path and its OK button.</summary>
    Public Shared Function Choose(ByVal vsPath As String) As Action(Of Form)
        Return Sub(voForm)
                   Dim oDialog As Object = voForm.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(voForm)
                   If TypeOf oDialog Is FolderBrowserDialog Then
                       CType(oDialog, FolderBrowserDialog).SelectedPath = vsPath
                       voForm.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                   Else
                       voForm.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = vsPath
                       voForm.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
                   End If
               End Sub
    End Function
End Class
