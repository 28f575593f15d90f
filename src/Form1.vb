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
        Dim letterA As String = "a"
        Dim letterB As String = "b"
        Dim letterC As String = "c"
        Dim letterD As String = "d"
        Dim letterF As String = "f"
        Dim letterG As String = "g"
        Dim letterH As String = "h"
        Dim letterI As String = "i"
        Dim letterJ As String = "j"
        Dim letterK As String = "k"
        Dim letterL As String = "l"
        Dim letterM As String = "m"
        Dim letterN As String = "n"
        Dim letterO As String = "o"
        Dim letterP As String = "p"
        Dim letterQ As String = "q"
        Dim letterR As String = "r"
        Dim letterS As String = "s"
        Dim letterT As String = "t"
        Dim letterU As String = "u"
        Dim letterV As String = "v"
        Dim letterW As String = "w"
        Dim letterX As String = "x"
        Dim letterY As String = "y"
        Dim letterZ As String = "z"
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
        fqm = Replace(fqm, letterA, "&(^(&^*)")
        fqm = Replace(fqm, letterB, "**^^&*(^&*")
        fqm = Replace(fqm, letterC, "#@$#^%&&^%")
        fqm = Replace(fqm, letterD, "$%&^$(%^&*(")
        fqm = Replace(fqm, letterF, "*&^%^(*")
        fqm = Replace(fqm, letterG, "^^^_)_)-_-_")
        fqm = Replace(fqm, letterH, "&%^&^(&*%")
        fqm = Replace(fqm, letterI, "&^&%^*())_(")
        fqm = Replace(fqm, letterJ, "!!@&^$#")
        fqm = Replace(fqm, letterK, "__@#")
        fqm = Replace(fqm, letterL, ")__)(*&^")
        fqm = Replace(fqm, letterM, "&*^&%$^())&)__")
        fqm = Replace(fqm, letterN, "<>L{_-}")
        fqm = Replace(fqm, letterO, "{:>>")
        fqm = Replace(fqm, letterP, "(*&^%)(*")
        fqm = Replace(fqm, letterQ, "(_)(&%")
        fqm = Replace(fqm, letterR, "__)_)()(")
        fqm = Replace(fqm, letterS, "^&*$%#$^&")
        fqm = Replace(fqm, letterT, ")*&*(&%^&")
        fqm = Replace(fqm, letterU, "_(*(*&%()**")
        fqm = Replace(fqm, letterV, "^&%*()+_)")
        fqm = Replace(fqm, letterW, "*(^()_")
        fqm = Replace(fqm, letterX, "@%#$%#&^%")
        fqm = Replace(fqm, letterY, ")(*&^_(*")
        fqm = Replace(fqm, letterZ, "(&*^%^&*")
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
