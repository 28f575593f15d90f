''' <summary>
''' Drives Form1 as a user would: each test types into TextBox1, clicks named buttons in order and
''' checks TextBox2, while one test captures the modal message raised by clicking PictureBox1. Run
''' keeps the show, type, click, read order, and the tests always click Button1 before Button2 or
''' Button3.
''' </summary>
Public Class Form1Tests

    ' Shows a Form1, types the input into TextBox1, clicks the buttons and reads TextBox2.
    Private Shared Function Run(ByVal input As String, ByVal ParamArray buttons() As String) As String
        Using form As New My_Encrypter_v1._2.Form1()
            ' Show is needed first because PerformClick raises Click only when the button can be
            ' selected, which requires it to be visible.
            form.Show()
            form.Controls("TextBox1").Text = input
            For Each name As String In buttons
                CType(form.Controls(name), Button).PerformClick()
            Next
            Return form.Controls("TextBox2").Text
        End Using
    End Function

    <Fact>
    Public Sub EncryptSubstitutesByTheTableAndLeavesUpperCase()
        ' The trailing Q passing through unchanged shows that uppercase letters are left alone.
        Assert.Equal("&(^(&^*)**^^&*(^&*(&*^%^&*~`.'Q", Run("abz e10Q", "Button1"))
    End Sub

    <Fact>
    Public Sub DecryptGivesTheTextBack()
        Assert.Equal("hello world 123", Run("hello world 123", "Button1", "Button2"))
        ' The round trip covers capitals, punctuation, a backslash and symbols to check that each
        ' character is restored.
        Assert.Equal("Yes, it's my 2.5 km/h? a+b=c; x:y \ ~`", Run("Yes, it's my 2.5 km/h? a+b=c; x:y \ ~`", "Button1", "Button2"))
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheEncryptedText()
        Assert.Equal("", Run("hello", "Button1", "Button3"))
    End Sub

    <Fact>
    Public Sub EncryptOfAnEmptyFieldLeavesItEmpty()
        Assert.Equal("", Run("", "Button1"))
    End Sub

    <Fact>
    Public Sub PictureBoxShowsTheInformationMessage()
        Dim shown As String = Nothing
        Using form As New My_Encrypter_v1._2.Form1(), closer As New Timer With {.Interval = 100}
            ' MsgBox is modal: the timer ticks inside its loop, reads the message and closes the box.
            AddHandler closer.Tick, Sub()
                                        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                            If open IsNot form Then
                                                ' Reflection reads the private msgbox_text field of
                                                ' the open message box.
                                                shown = open.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(open)
                                                open.Close()
                                            End If
                                        Next
                                    End Sub
            form.Show()
            closer.Start()
            Dim picture As Control = form.Controls("PictureBox1")
            ' OnClick is protected, so it is invoked by reflection, and the call blocks until the
            ' timer closes the box.
            picture.GetType().GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(picture, {EventArgs.Empty})
        End Using
        ' If no box ever opened, shown stays Nothing and the assertion fails.
        Assert.Equal("My own Encryption so only i know the keys to it your safe", shown)
    End Sub
End Class
