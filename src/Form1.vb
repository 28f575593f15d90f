Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TextBox2.Text = TextBox2.Text.Replace("&(^(&^*)", "a")
        TextBox2.Text = TextBox2.Text.Replace("**^^&*(^&*", "b")
        TextBox2.Text = TextBox2.Text.Replace("#@$#^%&&^%", "c")
        TextBox2.Text = TextBox2.Text.Replace("$%&^$(%^&*(", "d")
        TextBox2.Text = TextBox2.Text.Replace("*&^%^(*", "f")
        TextBox2.Text = TextBox2.Text.Replace("^^^_)_)-_-_", "g")
        TextBox2.Text = TextBox2.Text.Replace("&%^&^(&*%", "h")
        TextBox2.Text = TextBox2.Text.Replace("&^&%^*())_(", "i")
        TextBox2.Text = TextBox2.Text.Replace("!!@&^$#", "j")
        TextBox2.Text = TextBox2.Text.Replace("__@#", "k")
        TextBox2.Text = TextBox2.Text.Replace("&*^&%$^())&)__", "m")
        TextBox2.Text = TextBox2.Text.Replace(")__)(*&^", "l")
        TextBox2.Text = TextBox2.Text.Replace("<>L{_-}", "n")
        TextBox2.Text = TextBox2.Text.Replace("{:>>", "o")
        TextBox2.Text = TextBox2.Text.Replace("(*&^%)(*", "p")
        TextBox2.Text = TextBox2.Text.Replace("(_)(&%", "q")
        TextBox2.Text = TextBox2.Text.Replace("__)_)()(", "r")
        TextBox2.Text = TextBox2.Text.Replace("^&*$%#$^&", "s")
        TextBox2.Text = TextBox2.Text.Replace(")*&*(&%^&", "t")
        TextBox2.Text = TextBox2.Text.Replace("_(*(*&%()**", "u")
        TextBox2.Text = TextBox2.Text.Replace("^&%*()+_)", "v")
        TextBox2.Text = TextBox2.Text.Replace("*(^()_", "w")
        TextBox2.Text = TextBox2.Text.Replace("@%#$%#&^%", "x")
        TextBox2.Text = TextBox2.Text.Replace(")(*&^_(*", "y")
        TextBox2.Text = TextBox2.Text.Replace("(&*^%^&*", "z")
        TextBox2.Text = TextBox2.Text.Replace(".", "1")
        TextBox2.Text = TextBox2.Text.Replace(",", "2")
        TextBox2.Text = TextBox2.Text.Replace("?", "3")
        TextBox2.Text = TextBox2.Text.Replace("/", "4")
        TextBox2.Text = TextBox2.Text.Replace("\", "5")
        TextBox2.Text = TextBox2.Text.Replace("=", "6")
        TextBox2.Text = TextBox2.Text.Replace("+", "7")
        TextBox2.Text = TextBox2.Text.Replace(":", "8")
        TextBox2.Text = TextBox2.Text.Replace(";", "9")
        TextBox2.Text = TextBox2.Text.Replace("'", "0")
        TextBox2.Text = TextBox2.Text.Replace("~", " ")
        TextBox2.Text = TextBox2.Text.Replace("`", "e")
        TextBox2.Text = TextBox2.Text.Replace("[!]", ".")
        TextBox2.Text = TextBox2.Text.Replace("[@]", ",")
        TextBox2.Text = TextBox2.Text.Replace("[#]", "?")
        TextBox2.Text = TextBox2.Text.Replace("[$]", "/")
        TextBox2.Text = TextBox2.Text.Replace("[%]", "\")
        TextBox2.Text = TextBox2.Text.Replace("[^]", "=")
        TextBox2.Text = TextBox2.Text.Replace("[&]", "+")
        TextBox2.Text = TextBox2.Text.Replace("[*]", ":")
        TextBox2.Text = TextBox2.Text.Replace("[(]", ";")
        TextBox2.Text = TextBox2.Text.Replace("[)]", "'")
        TextBox2.Text = TextBox2.Text.Replace("[_]", "~")
        TextBox2.Text = TextBox2.Text.Replace("[-]", "`")

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim dqm1 As String = "a"
        Dim dqm2 As String = "b"
        Dim dqm3 As String = "c"
        Dim dqm4 As String = "d"
        Dim dqm5 As String = "f"
        Dim dqm6 As String = "g"
        Dim dqm7 As String = "h"
        Dim dqm8 As String = "i"
        Dim dqm9 As String = "j"
        Dim dqm10 As String = "k"
        Dim dqm11 As String = "l"
        Dim dqm12 As String = "m"
        Dim dqm13 As String = "n"
        Dim dqm14 As String = "o"
        Dim dqm15 As String = "p"
        Dim dqm16 As String = "q"
        Dim dqm17 As String = "r"
        Dim dqm18 As String = "s"
        Dim dqm19 As String = "t"
        Dim dqm20 As String = "u"
        Dim dqm21 As String = "v"
        Dim dqm22 As String = "w"
        Dim dqm23 As String = "x"
        Dim dqm24 As String = "y"
        Dim dqm25 As String = "z"
        Dim fqm As String
        fqm = TextBox1.Text
        fqm = Replace(fqm, ".", "[!]")
        fqm = Replace(fqm, ",", "[@]")
        fqm = Replace(fqm, "?", "[#]")
        fqm = Replace(fqm, "/", "[$]")
        fqm = Replace(fqm, "\", "[%]")
        fqm = Replace(fqm, "=", "[^]")
        fqm = Replace(fqm, "+", "[&]")
        fqm = Replace(fqm, ":", "[*]")
        fqm = Replace(fqm, ";", "[(]")
        fqm = Replace(fqm, "'", "[)]")
        fqm = Replace(fqm, "~", "[_]")
        fqm = Replace(fqm, "`", "[-]")
        fqm = Replace(fqm, dqm1, "&(^(&^*)")
        fqm = Replace(fqm, dqm2, "**^^&*(^&*")
        fqm = Replace(fqm, dqm3, "#@$#^%&&^%")
        fqm = Replace(fqm, dqm4, "$%&^$(%^&*(")
        fqm = Replace(fqm, dqm5, "*&^%^(*")
        fqm = Replace(fqm, dqm6, "^^^_)_)-_-_")
        fqm = Replace(fqm, dqm7, "&%^&^(&*%")
        fqm = Replace(fqm, dqm8, "&^&%^*())_(")
        fqm = Replace(fqm, dqm9, "!!@&^$#")
        fqm = Replace(fqm, dqm10, "__@#")
        fqm = Replace(fqm, dqm11, ")__)(*&^")
        fqm = Replace(fqm, dqm12, "&*^&%$^())&)__")
        fqm = Replace(fqm, dqm13, "<>L{_-}")
        fqm = Replace(fqm, dqm14, "{:>>")
        fqm = Replace(fqm, dqm15, "(*&^%)(*")
        fqm = Replace(fqm, dqm16, "(_)(&%")
        fqm = Replace(fqm, dqm17, "__)_)()(")
        fqm = Replace(fqm, dqm18, "^&*$%#$^&")
        fqm = Replace(fqm, dqm19, ")*&*(&%^&")
        fqm = Replace(fqm, dqm20, "_(*(*&%()**")
        fqm = Replace(fqm, dqm21, "^&%*()+_)")
        fqm = Replace(fqm, dqm22, "*(^()_")
        fqm = Replace(fqm, dqm23, "@%#$%#&^%")
        fqm = Replace(fqm, dqm24, ")(*&^_(*")
        fqm = Replace(fqm, dqm25, "(&*^%^&*")
        fqm = Replace(fqm, 1, ".")
        fqm = Replace(fqm, 2, ",")
        fqm = Replace(fqm, 3, "?")
        fqm = Replace(fqm, 4, "/")
        fqm = Replace(fqm, 5, "\")
        fqm = Replace(fqm, 6, "=")
        fqm = Replace(fqm, 7, "+")
        fqm = Replace(fqm, 8, ":")
        fqm = Replace(fqm, 9, ";")
        fqm = Replace(fqm, 0, "'")
        fqm = Replace(fqm, " ", "~")
        fqm = Replace(fqm, "e", "`")
        fqm = Replace(fqm, ",", "2")
        TextBox2.Text = fqm

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        TextBox2.Text = ""
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        MsgBox("My own Encryption so only i know the keys to it your safe", MsgBoxStyle.Information)
    End Sub


End Class
