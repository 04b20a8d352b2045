Imports System.Reflection

' Tests share the driver stand-in's cards, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives a program's real Form1 as a user would: shows it, pumps its messages, finds its
''' controls and private fields by name, and answers the message boxes it opens.
''' </summary>
Friend Module Ui

    ' Same C signatures as the programs' D64H module; the tests use them to look at the cards.
    Declare Function d64h_open Lib "D64HDLL.dll" (ByVal bCardID As Byte) As Short
    Declare Function d64h_close Lib "D64HDLL.dll" (ByVal bCardID As Byte) As Short
    Declare Function d64h_di_readport Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByRef pValue As UInteger) As Short

    ' Shows a new form of the program, with both cards closed as a fresh start leaves them.
    Function Start(Of T As {Form, New})() As T
        Dim form As New T
        d64h_close(0)
        d64h_close(1)
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    Function Field(ByVal form As Form, ByVal name As String) As Object
        Return form.GetType.GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
    End Function

    ' Pumps the form's messages (and so its timer) until done holds, for at most five seconds.
    Function PumpUntil(ByVal done As Func(Of Boolean)) As Boolean
        Dim deadline As Date = Now.AddSeconds(5)
        While Not done() AndAlso Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        End While
        Return done()
    End Function

    ' Runs action and returns the texts of the message boxes it opened, one a line, closing each.
    Function MessageFrom(ByVal action As Action) As String
        Dim texts As New List(Of String)
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    If box.GetType.Name = "MessageBoxForm" AndAlso box.Visible Then
                        texts.Add(CStr(box.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                        box.Close()
                        Exit For
                    End If
                Next box
            End Sub
        closer.Start()
        action()
        closer.Dispose()
        Return String.Join(vbLf, texts)
    End Function

    ' A card that the program closed can be opened again; one it left open cannot.
    Function CardIsClosed(ByVal bCardID As Byte) As Boolean
        If d64h_open(bCardID) <> 0 Then Return False
        d64h_close(bCardID)
        Return True
    End Function

End Module
