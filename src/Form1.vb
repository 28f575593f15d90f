''' <summary>
''' Turns text into a symbol-token form and back with fixed, ordered string substitutions. Button1
''' reads TextBox1, encodes it and writes the result to TextBox2. Button2 decodes TextBox2 in place
''' by undoing the encode steps in reverse phase order, so it expects text produced by Button1.
''' Button3 clears TextBox2, and clicking the picture shows a message box. No state is kept between
''' clicks; each handler works only on the current text box contents.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Every step writes straight back to TextBox2, so each replacement sees the output of the
        ' one before it and the box holds the final decoded text when the handler ends.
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
        ' Digits come back only after every letter token has been replaced, so symbol characters
        ' inside still-unreplaced tokens are never mistaken for encoded digits.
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
        ' The space and the lowercase e are restored here, reversing the encoder's last two
        ' mappings.
        TextBox2.Text = TextBox2.Text.Replace("~", " ")
        TextBox2.Text = TextBox2.Text.Replace("`", "e")
        ' Bracketed tokens are restored last; done earlier, the restored punctuation would be
        ' turned into digits by the steps above. Example: "&(^(&^*)[!]" becomes "a[!]" and then
        ' "a.".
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
        ' The letter e has no variable here and no token, because it is mapped separately to a
        ' backtick near the end.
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
        ' Built up one Replace at a time from TextBox1, then written to TextBox2 in one
        ' assignment.
        Dim encrypted As String
        encrypted = TextBox1.Text
        ' Original punctuation is wrapped in brackets first, because digits are later mapped onto
        ' these same characters; the bracketed forms keep the two apart when decoding.
        encrypted = Replace(encrypted, ".", "[!]")
        encrypted = Replace(encrypted, ",", "[@]")
        encrypted = Replace(encrypted, "?", "[#]")
        encrypted = Replace(encrypted, "/", "[$]")
        encrypted = Replace(encrypted, "\", "[%]")
        encrypted = Replace(encrypted, "=", "[^]")
        encrypted = Replace(encrypted, "+", "[&]")
        encrypted = Replace(encrypted, ":", "[*]")
        encrypted = Replace(encrypted, ";", "[(]")
        encrypted = Replace(encrypted, "'", "[)]")
        encrypted = Replace(encrypted, "~", "[_]")
        encrypted = Replace(encrypted, "`", "[-]")
        ' Each letter becomes a multi-character symbol token. These tokens contain no digits,
        ' spaces, commas or lowercase e, so the later steps leave them untouched.
        encrypted = Replace(encrypted, letterA, "&(^(&^*)")
        encrypted = Replace(encrypted, letterB, "**^^&*(^&*")
        encrypted = Replace(encrypted, letterC, "#@$#^%&&^%")
        encrypted = Replace(encrypted, letterD, "$%&^$(%^&*(")
        encrypted = Replace(encrypted, letterF, "*&^%^(*")
        encrypted = Replace(encrypted, letterG, "^^^_)_)-_-_")
        encrypted = Replace(encrypted, letterH, "&%^&^(&*%")
        encrypted = Replace(encrypted, letterI, "&^&%^*())_(")
        encrypted = Replace(encrypted, letterJ, "!!@&^$#")
        encrypted = Replace(encrypted, letterK, "__@#")
        encrypted = Replace(encrypted, letterL, ")__)(*&^")
        encrypted = Replace(encrypted, letterM, "&*^&%$^())&)__")
        encrypted = Replace(encrypted, letterN, "<>L{_-}")
        encrypted = Replace(encrypted, letterO, "{:>>")
        encrypted = Replace(encrypted, letterP, "(*&^%)(*")
        encrypted = Replace(encrypted, letterQ, "(_)(&%")
        encrypted = Replace(encrypted, letterR, "__)_)()(")
        encrypted = Replace(encrypted, letterS, "^&*$%#$^&")
        encrypted = Replace(encrypted, letterT, ")*&*(&%^&")
        encrypted = Replace(encrypted, letterU, "_(*(*&%()**")
        encrypted = Replace(encrypted, letterV, "^&%*()+_)")
        encrypted = Replace(encrypted, letterW, "*(^()_")
        encrypted = Replace(encrypted, letterX, "@%#$%#&^%")
        encrypted = Replace(encrypted, letterY, ")(*&^_(*")
        encrypted = Replace(encrypted, letterZ, "(&*^%^&*")
        ' The integer argument is converted to the string "1" when passed to Replace, so the digit
        ' 1 becomes a period. For "1a" the result is ".&(^(&^*)".
        encrypted = Replace(encrypted, 1, ".")
        encrypted = Replace(encrypted, 2, ",")
        encrypted = Replace(encrypted, 3, "?")
        encrypted = Replace(encrypted, 4, "/")
        encrypted = Replace(encrypted, 5, "\")
        encrypted = Replace(encrypted, 6, "=")
        encrypted = Replace(encrypted, 7, "+")
        encrypted = Replace(encrypted, 8, ":")
        encrypted = Replace(encrypted, 9, ";")
        encrypted = Replace(encrypted, 0, "'")
        ' Spaces become a tilde; an original tilde was already bracketed as "[_]" above, so the
        ' two stay distinct.
        encrypted = Replace(encrypted, " ", "~")
        encrypted = Replace(encrypted, "e", "`")
        ' Original commas are already bracketed, so this affects only commas made from the digit 2
        ' and turns them back into "2"; the digit 2 therefore leaves the encoder unchanged.
        encrypted = Replace(encrypted, ",", "2")
        ' Only TextBox2 changes; the input in TextBox1 is kept.
        TextBox2.Text = encrypted

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Clears only the output box, leaving TextBox1 as entered.
        TextBox2.Text = ""
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Informational message only; no encoding or decoding runs on this click.
        MsgBox("My own Encryption so only i know the keys to it your safe", MsgBoxStyle.Information)
    End Sub


End Class
