''' <summary>
''' Acts as a browsable collection of Visual Basic examples. Choosing a topic in the list box fills
''' the first text box with a ready-made code sample, and a button copies that text to the
''' clipboard. When the form loads, an embedded browser starts loading a fixed page, and a link
''' label opens a fixed site outside the application. The list handler and the copy button share
''' state only through TextBox1's text: the handler writes it and the button reads it. The sample
''' text is only shown to the user and is never compiled or run here.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Runs once, when the form is first loaded, before the user can pick a topic, so the browser
    ''' panel starts filling while the list is still empty of a selection.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Navigate only starts the load and returns at once, so the form appears without waiting
        ' for the page, and a page that fails to load does not stop the rest of the form from
        ' working.
        WebBrowser1.Navigate("http://www.samplesoftware.example/visualbasicamazon.html")

    End Sub

    ''' <summary>
    ''' Fires on every selection change. It builds the whole snippet into one local string and
    ''' writes it to TextBox1 once, at the end. The topic is chosen by comparing the selected item's
    ''' text against the caption strings in the cases below, so a list item must match its Case
    ''' label exactly. Renaming one side alone sends that item to Case Else, where it shows nothing
    ''' new.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged

        ' The buffer starts with two line breaks, so every snippet appears below two blank lines.
        ' For example, "Exit The Application" produces CRLF, CRLF, "Application.Exit", then the
        ' two CRLFs added after End Select.
        Dim mystring As String = vbCrLf
        mystring += vbCrLf

        ' Text gives the caption of the selected item. Each case below only appends to the buffer,
        ' so the order of the cases changes nothing except which label wins if two were ever the
        ' same.
        Select Case ListBox1.Text

            Case "Embed a Browser"

                ' Inside a VB string literal, a doubled quote stands for one quote character, so
                ' the box shows the Navigate call with its address in ordinary single quotes.
                mystring += "WebBrowser1.Navigate(""http://www.google.com/"")"

            Case "Prompt To Exit Application"

                ' Multi-line snippets are built by alternating a text line with vbCrLf. The last
                ' line of each case gets no break of its own, because the shared tail after End
                ' Select adds two.
                mystring += "Public Sub ExitApplication()"
                mystring += vbCrLf
                ' Everything between the outer quotes is copied into the box character for
                ' character, including the underscores. The compiler checks only that the outer
                ' literal is well formed, not the code the user will see.
                mystring += "   If MessageBox.Show (""Do you want to exit?"", ""My Application"", _ MessageBoxButtons.YesNo, MessageBoxIcon.Question) _ = DialogResult.Yes Then"
                mystring += vbCrLf
                mystring += "      Application.Exit"
                mystring += vbCrLf
                mystring += "   End If"
                mystring += vbCrLf
                mystring += "End Sub"

            Case "Exit The Application"

                ' A one-line snippet needs no inner vbCrLf. The leading and trailing blank lines
                ' still come from the shared start and end of this handler.
                mystring += "Application.Exit"

            Case "String Variables"

                ' The doubled quotes display as a single pair, so the user sees the word Sample as
                ' an ordinary quoted string literal.
                mystring += "Dim MyNewString as String = ""Sample"""

            Case "Integer Variables"

                mystring += "Dim MyNewInteger as Integer = 5"

            Case "Double Variables"

                mystring += "Dim MyNewDouble as Double = 1.5"

            Case "Boolean Variables"

                mystring += "Dim MyNewBoolean as Boolean = true"

            Case "Convert Integer to String"

                ' Two equivalent ways of converting are shown, one per line: the general CType
                ' form and the specific CStr function.
                mystring += "Dim MyNewString as String = CType(MyInteger, String)"
                mystring += vbCrLf
                mystring += "Dim MyNewString as String = CStr(MyInteger)"

            Case "Convert Integer to Double"

                ' Same pattern as the string conversion above: CType with a target type, then the
                ' dedicated CDbl function, separated by one line break.
                mystring += "Dim MyNewDouble as Double = CType(MyInteger, Double)"
                mystring += vbCrLf
                mystring += "Dim MyNewDouble as Double = CDbl(MyInteger)"

            Case "Convert Integer to Currency"

                ' The doubled vbCrLf pairs in this case leave a blank line between each shown
                ' statement. Single breaks elsewhere keep lines next to each other.
                mystring += "Dim Number As Double = 250.222"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "Dim Currency As String"
                mystring += vbCrLf
                mystring += vbCrLf
                ' In the shown call, -1 asks for the regional default number of decimals. The two
                ' TriState.True arguments ask for a leading zero and for parentheses around
                ' negative amounts.
                mystring += "Currency = FormatCurrency(Number, -1, , TriState.True, TriState.True)"

            Case "Convert Number to 2 Decimal Places"

                mystring += "myNum = 53.24562"
                mystring += vbCrLf
                ' In the shown example, FormatNumber with 2 decimals turns 53.24562 into the text
                ' 53.25, because the third decimal is 5 followed by more digits, so the value
                ' rounds up.
                mystring += "myNum = FormatNumber(myNum, 2)"

            Case "Convert String to Integer"

                mystring += "Dim MyNewInteger as Integer = CInt(MyString)"

            Case "Convert String to Number"

                ' The apostrophe is inside the literal, so it is not a comment in this file. It
                ' becomes part of the displayed snippet, which therefore carries its own VB
                ' comment.
                mystring += "result = Val(""35.4"") 'returns 35.4"

            Case "Is It A Number"

                mystring += "IsThisNumber = IsNumeric(orignumber)"

            Case "Convert String to Upper Case"

                mystring += "Dim Original As String = ""Sample String"""
                mystring += vbCrLf
                ' The upper- and lower-case cases share the same first line and differ only in
                ' calling UCase or LCase on it.
                mystring += "Dim UpperCase As String = UCase(Original)"

            Case "Convert String to Lower Case"

                mystring += "Dim Original As String = ""Sample String"""
                mystring += vbCrLf
                mystring += "Dim LowerCase As String = LCase(Original)"

            Case "Replace Part of String"

                mystring += "Dim NewText as String = OriginalString.Replace(""Hi"", ""Hello"")"

            Case "Extract Left Side of String"

                ' The displayed address literal is 18 characters long, with "@" as the 9th. Left
                ' with 8 returns the 8 characters before "@".
                mystring += "Dim OrigString As String = ""sample12@gmail.com"""
                mystring += vbCrLf
                mystring += "Dim StartOfString As String = Left(OrigString, 8)"

            Case "Extract Right Side of String"

                mystring += "Dim OrigString As String = ""sample12@gmail.com"""
                mystring += vbCrLf
                ' On the same 18-character literal, Right with 9 returns the last 9 characters,
                ' which are the part after "@".
                mystring += "Dim EndOfString As String = Right(OrigString, 9)"

            Case "Substring"

                ' Substring counts from zero, unlike Left and Mid, which count from one. Start 0
                ' with 8 characters gives the same 8 characters that Left(…, 8) gives in the
                ' earlier case.
                mystring += "myEmail = ""sample12@gmail.com"""
                mystring += vbCrLf
                mystring += "startposition = 0"
                mystring += vbCrLf
                mystring += "numchars = 8"
                mystring += vbCrLf
                mystring += "myEmailName = myEmail.substring(startposition, numchars)"

            Case "Add Spaces to a String"

                ' Space(5) returns five blanks, so the displayed sample would produce "Start",
                ' five spaces, then "End": 13 characters in all.
                mystring += "Dim Sample as String = ""Start"" & Space(5) & ""End"""

            Case "Add Newline to a String"

                ' The shown line is the same statement this handler uses to start its own buffer.
                mystring += "Dim mystring as String = vbCrLf"

            Case "Remove Spaces From String"

                ' The shown literal has two spaces on each side of a 9-character word pair, 13
                ' characters in all. LTrim and RTrim each leave 11 characters, and Trim leaves 9.
                mystring += "Dim OrigString As String = ""  My String  """
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "Dim NewString As String"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "NewString = LTrim(OrigString) 'Remove spaces from left"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "NewString = RTrim(OrigString) 'Remove spaces from right"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "NewString = Trim(OrigString) 'Remove from both ends"

            Case "Num of Chars in a String"

                mystring += "Dim MyString as String = ""sample12@gmail.com"""
                mystring += vbCrLf
                mystring += vbCrLf
                ' Applied to the 18-character address literal, Len in the shown code yields 18.
                mystring += "Dim myStringLength As Integer = Len(MyString)"

            Case "Empty/Null Strings"

                ' IsNullOrEmpty treats Nothing and the empty string alike, so the shown branch
                ' sets "no" in both cases and "yes" for any other text, including text that is
                ' only spaces.
                mystring += "If String.IsNullOrEmpty(MyNewString) Then"
                mystring += vbCrLf
                mystring += "    Decision = ""no"""
                mystring += vbCrLf
                mystring += "Else"
                mystring += vbCrLf
                mystring += "    Decision = ""yes"""
                mystring += vbCrLf
                mystring += "End If"

            Case "Message Boxes"

                ' The first shown call is the one-argument form. The rest of the case shows the
                ' form that returns which button was clicked and branches on it.
                mystring += "MessageBox.Show(""Hello"")"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "Dim answer As DialogResult"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "answer = MessageBox.Show(""Would you like to continue?"", ""Yes/no sample"", MessageBoxButtons.YesNo, MessageBoxIcon.Question)"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "If answer = vbYes Then"
                mystring += vbCrLf
                mystring += "     MessageBox.Show(""User choose yes"")"
                mystring += vbCrLf
                mystring += "Else"
                mystring += vbCrLf
                mystring += "     MessageBox.Show(""User choose no"")"
                mystring += vbCrLf
                mystring += "End If"

            Case "If"

                ' Only one branch of an If/ElseIf chain runs. With "yes", the shown code sets
                ' "maybe" and stops; it does not then also reach the "maybe" branch in the same
                ' pass.
                mystring += "If MyNewString = ""yes"" Then"
                mystring += vbCrLf
                mystring += "   MyNewString = ""maybe"""
                mystring += vbCrLf
                mystring += "ElseIf MyNewString = ""maybe"" Then"
                mystring += vbCrLf
                mystring += "   MyNewString = ""forsure"""
                mystring += vbCrLf
                mystring += "Else"
                mystring += vbCrLf
                mystring += "   MyNewString = ""cool"""
                mystring += vbCrLf
                mystring += "End If"

            Case "Select Case"

                ' Traced through the shown Select Case, number 8 is not in 1 To 5 but matches the
                ' list 6, 7, 8, so help becomes "never". The value 9 would fall to Case Else.
                mystring += "Dim number As Integer = 8"
                mystring += vbCrLf
                mystring += "Dim help As String = ""yes"""
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "Select Case number"
                mystring += vbCrLf
                mystring += "Case 1 To 5"
                mystring += vbCrLf
                mystring += "    help = ""maybe"""
                mystring += vbCrLf
                mystring += "Case 6, 7, 8"
                mystring += vbCrLf
                mystring += "    help = ""never"""
                mystring += vbCrLf
                mystring += "Case 10"
                mystring += vbCrLf
                mystring += "    help = ""always"""
                mystring += vbCrLf
                mystring += "Case Else"
                mystring += vbCrLf
                mystring += "    help = ""who knows"""
                mystring += vbCrLf
                mystring += "End Select"

            Case "For-Next Loop"

                mystring += "Dim Counter as Integer"
                mystring += vbCrLf
                ' Three loop forms are shown, separated by two blank lines: counting up 1 to 5,
                ' counting down 5 to 1 with Step -1, and a loop with variable bounds that can
                ' leave early with Exit For.
                mystring += "For Counter = 1 to 5 Step 1"
                mystring += vbCrLf
                mystring += "    MessageBox.Show(""The number is "" & Counter)"
                mystring += vbCrLf
                mystring += "Next Counter"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "Dim Counter as Integer"
                mystring += vbCrLf
                mystring += "For Counter = 5 to 1 Step -1"
                mystring += vbCrLf
                mystring += "    MessageBox.Show(""The number is "" & Counter)"
                mystring += vbCrLf
                mystring += "Next Counter"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "Dim Counter as Integer"
                mystring += vbCrLf
                mystring += "For Counter = var1 to var5"
                mystring += vbCrLf
                mystring += "    If Counter < 1 Then Exit For"
                mystring += vbCrLf
                mystring += "    MessageBox.Show(""The number is "" & Counter)"
                mystring += vbCrLf
                mystring += "Next Counter"

            Case "Do While"

                ' Traced in the shown code, Do While with 10 runs its body 10 times and stops at
                ' 0. If MyNum started at 0, the body would not run at all, because the test comes
                ' first.
                mystring += "Dim MyNum as Integer = 10"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "Do While MyNum > 0"
                mystring += vbCrLf
                mystring += "    MyNum = MyNum -1"
                mystring += vbCrLf
                mystring += "Loop"

            Case "Loop While"

                ' Loop While tests after the body, so the body always runs at least once. Starting
                ' from 10, it also runs 10 times and ends at 0.
                mystring += "Dim MyNum as Integer = 10"
                mystring += vbCrLf
                mystring += "Do"
                mystring += vbCrLf
                mystring += "    MyNum = MyNum -1"
                mystring += vbCrLf
                mystring += "Loop While MyNum > 0"

            Case "Do Until"

                ' Do Until MyNum = 1 stops one step earlier than the While forms: it runs 9 times,
                ' from 10 down to 1.
                mystring += "Dim MyNum as Integer = 10"
                mystring += vbCrLf
                mystring += "Do Until MyNum = 1"
                mystring += vbCrLf
                mystring += "   MyNum = MyNum - 1"
                mystring += vbCrLf
                mystring += "Loop"

            Case "Copy Text to Clipboard"

                ' The displayed sample has the same logic as this form's Button1_Click. The
                ' control names in it are only text: nothing here ties them to controls that
                ' exist.
                mystring += "If (Not String.IsNullOrEmpty(TextBox5.Text)) Then"
                mystring += vbCrLf
                mystring += "   Clipboard.SetText(Me.TextBox5.Text, TextDataFormat.Text)"
                mystring += vbCrLf
                mystring += "   MessageBox.Show(""You have copied to your clipboard!"")"
                mystring += vbCrLf
                mystring += "End If"

            Case "Find Path to Documents Folder"

                mystring += "Dim docsfolder As String = "
                mystring += vbCrLf
                mystring += "My.Computer.FileSystem.SpecialDirectories.MyDocuments"

            Case "Does a Directory Exist?"

                ' A VB string literal has no backslash escapes, so the shown paths use single
                ' backslashes. Only quote characters need doubling.
                mystring += "If System.IO.Directory.Exists(""c:\docs\"") Then"
                mystring += vbCrLf
                mystring += "   Do This..."
                mystring += vbCrLf
                mystring += "End If"

            Case "Create a Directory"

                mystring += "System.IO.Directory.CreateDirectory(""c:\docs\"")"


            Case "Link to a Web Site"

                mystring += "Dim url As String = ""http://www.samplesoftware.example"""
                mystring += vbCrLf
                mystring += "Process.Start(url)"

            Case "Find Index of a String in a String"

                mystring += "Dim SearchThis As String = ""sample12@gmail.com"""
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "Dim SearchForThis As String = ""gmail.com"""
                mystring += vbCrLf
                mystring += vbCrLf
                ' IndexOf counts from zero. On the 18-character address, the searched text starts
                ' right after "@", at index 9. A missing match would give -1.
                mystring += "Dim FirstChar As Integer = SearchThis.IndexOf(SearchForThis)"

            Case "Get All Characters After a Position"

                mystring += "Dim OrigString = ""sample12@gmail.com"""
                mystring += vbCrLf
                mystring += vbCrLf
                ' Mid counts from one, so Mid(…, 10) returns the same tail that IndexOf found at
                ' zero-based index 9.
                mystring += "Dim NewString As String = Mid(OrigString, 10)"

            Case "Get String From Within a String"

                mystring += "Dim OrigString = ""sample12@gmail.com"""
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "Dim start as integer = 9"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "Dim numchars as integer = 1"
                mystring += vbCrLf
                mystring += vbCrLf
                ' With start 9 and length 1 on the same literal, the shown Mid call returns just
                ' the "@" character.
                mystring += "Dim NewString As String = Mid(OrigString, start, numchars)"

            Case "Operators"

                ' This case shows reference text rather than code: each line is an operator
                ' followed by a short description.
                mystring += "/ Normal division"
                mystring += vbCrLf
                mystring += "\ Integer division (truncates the answer)"
                mystring += vbCrLf
                mystring += "^ Exponentiation operator"
                mystring += vbCrLf
                mystring += "* Multiply"
                mystring += vbCrLf
                mystring += "+ Plus"
                mystring += vbCrLf
                mystring += "- Minus"
                mystring += vbCrLf
                mystring += "=  Equal"
                mystring += vbCrLf
                mystring += "> Greater Than"
                mystring += vbCrLf
                mystring += "< Less Than"
                mystring += vbCrLf
                mystring += "<> Not Equal"
                mystring += vbCrLf
                mystring += ">= Greater than or equal"
                mystring += vbCrLf
                mystring += "<= Less than or equal"
                mystring += vbCrLf
                mystring += "AND = Defines a boolean value that is the AND of two values"
                mystring += vbCrLf
                mystring += "OR = Defines a boolean value that is the OR of two values"

            Case "Return an Integer by Truncating"

                ' Int drops the fractional part, so 35.423 gives 35, as the shown comment says.
                mystring += "result = int(35.423) 'returns 35"

            Case "Round to Decimal Places"

                ' Rounding 23.5321 to two decimal places looks at the third decimal, 2, so the
                ' value rounds down to 23.53.
                mystring += "result = Math.Round(23.5321, 2) 'returns 23.53"

            Case "Generate Random Number"

                mystring += "Randomize()"
                mystring += vbCrLf
                ' Rnd returns a value from 0 up to but not including 1. Times 14 that is 0 up to
                ' 14, plus 1 it is 1 up to 15, and Int truncates it to a whole number from 1 to
                ' 14.
                mystring += "Dim value As Integer = CInt(Int((14 * Rnd()) + 1))"
                mystring += vbCrLf
                mystring += "'Generates random value between 1 and 14."

            Case "Input Boxes"

                mystring += "Dim defaultValue As String = ""Good"""
                mystring += vbCrLf
                mystring += "Dim thequestion As String = ""How are you doing?"""
                mystring += vbCrLf
                mystring += "Dim dialogtitle As String = ""Greeting"""
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "Dim myValue As String = InputBox(thequestion, dialogtitle, defaultValue)"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "If myValue = """" Then"
                mystring += vbCrLf
                mystring += "    myValue = defaultValue 'if Cancel clicked"
                mystring += vbCrLf
                mystring += "End If"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "MessageBox.Show(myValue)"

            Case "Declare Single-Dimension Array"

                ' In VB the number in Dim gives the upper bound, not the count, so Numbers(7) has
                ' slots 0 through 7: eight values, as the shown comment says.
                mystring += "Dim Numbers(7) As Integer 'starts at 0 zero...holds 8 values"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "Numbers(0) = 44 'sets slot zero to 44"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "Numbers(1) = 25 'sets slot 1 to 25"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "Dim myArray(3) As String = {""one"", ""two"", ""three""}"

            Case "Declare Two-Dimension Array"

                mystring += "Dim MyArray(10,10) as String"
                mystring += vbCrLf
                mystring += "'Creates a 10x10 table, holding 100 values"
                mystring += vbCrLf
                mystring += "'Goes from MyArray(1,1) to MyArray(10,10)"
                mystring += vbCrLf
                mystring += "MyArray(1, 1) = ""First Value"""

            Case "Redefine Size of Array"

                ' With an 8-slot array, ReDim Preserve to 15 keeps slots 0–7 and adds 8–15 set to
                ' 0. Plain ReDim makes all 16 slots 0.
                mystring += "ReDim Preserve Numbers(15) 'Redefines the size of an array retaining values"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "ReDim Numbers(15) 'Redefines the size of an array resetting the values"

            Case "Functions"

                mystring += "'Difference between function and sub: functions return values"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "Function myFirstFunction(j As Integer) As Double"
                mystring += vbCrLf
                mystring += "    Return 3.5 * j"
                mystring += vbCrLf
                mystring += "End Function"
                mystring += vbCrLf
                mystring += vbCrLf
                ' The shown call passes 25, and 3.5 × 25 gives the 87.5 stated in the next shown
                ' line.
                mystring += "Dim ValueFromFunction as Double = myFirstFunction(25)"
                mystring += vbCrLf
                mystring += "'ValueFromFunction = 87.5"

            Case "Private Subroutines"

                mystring += "Private Sub MyFirstSub()"
                mystring += vbCrLf
                mystring += "   TextBox1.Text = ""hello"""
                mystring += vbCrLf
                mystring += "End Sub"
                mystring += vbCrLf
                mystring += "'This subroutine can only be called in this form"

            Case "Public Subroutines"

                mystring += "Public Sub MySecondSub()"
                mystring += vbCrLf
                mystring += "   TextBox1.Text = ""hello"""
                mystring += vbCrLf
                mystring += "End Sub"
                mystring += vbCrLf
                mystring += "'This subroutine can be called in all forms"

            Case "Subroutines With Parameters"

                mystring += "Private Sub DisplayAdd(x As Integer, y As Integer)"
                mystring += vbCrLf
                mystring += "   MsgBox x + y"
                mystring += vbCrLf
                mystring += "End Sub"

            Case "Declare A Form"

                ' The form cases that follow all act on a variable named myForm, which this first
                ' case declares and creates.
                mystring += "Dim myForm As FormName"
                mystring += vbCrLf
                mystring += "myForm = New FormName()"
                mystring += vbCrLf
                mystring += "myForm.Show()"
                mystring += vbCrLf
                mystring += "Me.Hide()"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "'OR TRY THIS:"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "Dim myForm As New myform2 'myform2 is filename of form"
                mystring += vbCrLf
                mystring += "myForm.Show()"

            Case "Hide and Show Forms"

                mystring += "myForm.Hide()"
                mystring += vbCrLf
                mystring += "'Hides the form, but keeps it running"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "myForm.Show()"

            Case "Close a Form"

                mystring += "myForm.Close()"
                mystring += vbCrLf
                mystring += "'Clears the form from memory"

            Case "Save a File 1"

                ' Imports statements only work at the top of a source file. Here they are just the
                ' opening lines of the displayed text.
                mystring += "Imports System"
                mystring += vbCrLf
                mystring += "Imports System.IO"
                mystring += vbCrLf
                mystring += "Imports System.Text"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "Dim path As String"
                mystring += vbCrLf
                mystring += "path = System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, ""\Swift\test.txt"")"
                mystring += vbCrLf
                mystring += "Dim fs As FileStream = File.Create(path)"
                mystring += vbCrLf
                mystring += "Dim info As Byte() = New UTF8Encoding(True).GetBytes(""This is some text in the file."")"
                mystring += vbCrLf
                mystring += "fs.Write(info, 0, info.Length)"
                mystring += vbCrLf
                mystring += "fs.Close()"

            Case "Save a File 2"

                mystring += "Imports System"
                mystring += vbCrLf
                mystring += "Imports System.IO"
                mystring += vbCrLf
                mystring += "Imports System.Text"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "Dim directory As String"
                mystring += vbCrLf
                mystring += "directory = System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, ""\Swift\"")"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "If System.IO.Directory.Exists(directory) Then"
                mystring += vbCrLf
                mystring += "    'directory exists"
                mystring += vbCrLf
                mystring += "Else"
                mystring += vbCrLf
                mystring += "    System.IO.Directory.CreateDirectory(directory)"
                mystring += vbCrLf
                mystring += "End If"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "Dim path As String = directory + ""sample.txt"""
                mystring += vbCrLf
                ' In the shown call, the final True argument makes WriteAllText add to an existing
                ' file rather than overwrite it.
                mystring += "My.Computer.FileSystem.WriteAllText(path, ""This is new text to be added."",True)"

            Case "Save As Dialog Box"

                mystring += "Imports System"
                mystring += vbCrLf
                mystring += "Imports System.IO"
                mystring += vbCrLf
                mystring += "Imports System.Text"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += vbCrLf
                ' The longest snippet: it makes sure a folder exists, sets up a save dialog, and
                ' writes four lines through file-number I/O.
                mystring += "Sub MySaveAsDialog(ByVal j As Integer)"
                mystring += vbCrLf
                mystring += "    Dim directory As String"
                mystring += vbCrLf
                mystring += "    directory = System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, ""\Swift\"")"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "    If System.IO.Directory.Exists(directory) Then"
                mystring += vbCrLf
                mystring += "       'directory exists"
                mystring += vbCrLf
                mystring += "    Else"
                mystring += vbCrLf
                mystring += "        System.IO.Directory.CreateDirectory(directory)"
                mystring += vbCrLf
                mystring += "    End If"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "    SaveFileDialog1.InitialDirectory = directory"
                mystring += vbCrLf
                mystring += "    SaveFileDialog1.Title = ""Specify Destination Filename"""
                mystring += vbCrLf
                mystring += "    SaveFileDialog1.Filter = ""Text Files (*.txt)|*.txt"""
                mystring += vbCrLf
                mystring += "    SaveFileDialog1.FilterIndex = 1"
                mystring += vbCrLf
                mystring += "    SaveFileDialog1.OverwritePrompt = True"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "    If SaveFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then"
                mystring += vbCrLf
                mystring += "        Myfilename = SaveFileDialog1.FileName"
                mystring += vbCrLf
                ' FreeFile returns a file number not yet in use. The shown FileOpen, WriteLine and
                ' FileClose calls must all use that same number, and FileClose releases it.
                mystring += "        Dim fileNumber As Integer = FreeFile()"
                mystring += vbCrLf
                mystring += "        FileOpen(fileNumber, Myfilename, OpenMode.Output)"
                mystring += vbCrLf
                ' The shown WriteLine puts quotation marks around string values. The open-file
                ' snippet below removes them when it reads the lines back.
                mystring += "        WriteLine(fileNumber, ""First Line"")"
                mystring += vbCrLf
                mystring += "        WriteLine(fileNumber, ""Second Line"")"
                mystring += vbCrLf
                mystring += "        WriteLine(fileNumber, TextBox1.Text)"
                mystring += vbCrLf
                mystring += "        WriteLine(fileNumber, TextBox2.Text)"
                mystring += vbCrLf
                mystring += "        FileClose(fileNumber)"
                mystring += vbCrLf
                mystring += "    End If"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "End Sub"

            Case "Open File And Store in Variable"

                mystring += "Dim EntireFile As String"
                mystring += vbCrLf
                mystring += "EntireFile = My.Computer.FileSystem.ReadAllText(""c:\docs\test.txt"") 'Stores entire file in string"

            Case "Open File Dialog Box"

                mystring += "Dim directory As String"
                mystring += vbCrLf
                mystring += "directory = System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, ""\Swift\"")"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "If System.IO.Directory.Exists(directory) Then"
                mystring += vbCrLf
                mystring += "    'directory exists"
                mystring += vbCrLf
                mystring += "Else"
                mystring += vbCrLf
                mystring += "    System.IO.Directory.CreateDirectory(directory)"
                mystring += vbCrLf
                mystring += "End If"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "OpenFileDialog1.InitialDirectory = directory"
                mystring += vbCrLf
                mystring += "OpenFileDialog1.Title = ""Select a File."""
                mystring += vbCrLf
                ' Four quote characters before the closing one display as two, so the user sees an
                ' empty-string literal assigned to FileName.
                mystring += "OpenFileDialog1.FileName = """""
                mystring += vbCrLf
                mystring += "OpenFileDialog1.Filter = ""Text Files (*.txt)|*.txt"""
                mystring += vbCrLf
                mystring += "OpenFileDialog1.FilterIndex = 1"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then"
                mystring += vbCrLf
                mystring += "    subpath = OpenFileDialog1.FileName"
                mystring += vbCrLf
                mystring += "    Dim objFile As New System.IO.StreamReader(subpath)"
                mystring += vbCrLf
                mystring += "    Dim currentrow As String"
                mystring += vbCrLf
                mystring += "    currentrow = objFile.ReadLine()"
                mystring += vbCrLf
                ' The shown loop reads the first line before the loop and one more line at the end
                ' of each pass, so passes 1–3 fill three text boxes with the file's first three
                ' lines.
                mystring += "    For Counter = 1 To 3 Step 1"
                mystring += vbCrLf
                ' Two layers of quote doubling apply here. Eight quotes in this source show as
                ' four, which the user's VB reads as a one-quote string. Four quotes show as two,
                ' the empty string. So the shown Replace removes quote marks.
                mystring += "        currentrow = currentrow.Replace("""""""", """")"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "        Select Case Counter"
                mystring += vbCrLf
                mystring += "            Case 1"
                mystring += vbCrLf
                mystring += "                TextBox1.Text = currentrow"
                mystring += vbCrLf
                mystring += "            Case 2"
                mystring += vbCrLf
                mystring += "                TextBox2.Text = currentrow"
                mystring += vbCrLf
                mystring += "            Case 3"
                mystring += vbCrLf
                mystring += "                TextBox3.Text = currentrow"
                mystring += vbCrLf
                mystring += "        End Select"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "        currentrow = objFile.ReadLine()"
                mystring += vbCrLf
                mystring += "    Next Counter"
                mystring += vbCrLf
                mystring += "    objFile.Close()"
                mystring += vbCrLf
                mystring += "    objFile.Dispose()"
                mystring += vbCrLf
                mystring += "End If"


            Case "Does a File Exist?"

                mystring += "Dim currFile As String = ""c:\temp\test.txt"""
                mystring += vbCrLf
                ' The shown test checks only that a file exists at that path at that moment. Print
                ' in the shown lines is the sample's own output call.
                mystring += "If File.Exists(currFile) Then"
                mystring += vbCrLf
                mystring += "    Print(""File exists"")"
                mystring += vbCrLf
                mystring += "Else"
                mystring += vbCrLf
                mystring += "    Print(""File does not exist"")"
                mystring += vbCrLf
                mystring += "End If"

            Case "Erase Array From Memory"

                mystring += "Dim MyArray(), MyArray2() As String"
                mystring += vbCrLf
                ' One Erase statement can take several arrays separated by commas, as the shown
                ' line does with both arrays declared on the previous line.
                mystring += "Erase MyArray, MyArray2"

            Case "Global Variables"

                ' The shown Module holds Public fields, so any form in the user's project can read
                ' them without a reference to an instance.
                mystring += "Module GlobalVariables"
                mystring += vbCrLf
                mystring += "   Public numentries As Integer = 0"
                mystring += vbCrLf
                mystring += "   Public allamounts(100) As Double"
                mystring += vbCrLf
                mystring += "   Public allitems(100) As String"
                mystring += vbCrLf
                mystring += "End Module"

            Case "Convert to Double"

                mystring += "Dim MyDouble as Double = Convert.ToDouble(var)"

            Case "Print A String on a Printer"

                ' Two event handlers are shown together. The button checks for text, shows the
                ' print dialog, and starts printing, which raises PrintPage, where the text is
                ' drawn 80 units from the top-left corner.
                mystring += "Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage"
                mystring += vbCrLf
                mystring += "    Dim ReportBodyFont As Font = New Drawing.Font(""Courier New"", 12)"
                mystring += vbCrLf
                mystring += "    Dim printcontent As String = TextBox3.Text"
                mystring += vbCrLf
                mystring += "    e.Graphics.DrawString(printcontent, ReportBodyFont, Brushes.Black, 80, 80)"
                mystring += vbCrLf
                mystring += "End Sub"
                mystring += vbCrLf
                mystring += vbCrLf
                mystring += "Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click"
                mystring += vbCrLf
                mystring += "    If String.IsNullOrEmpty(TextBox3.Text) Then"
                mystring += vbCrLf
                mystring += "        MessageBox.Show(""There is nothing to print out!"")"
                mystring += vbCrLf
                mystring += "        Exit Sub"
                mystring += vbCrLf
                mystring += "    End If"
                mystring += vbCrLf
                mystring += "    PrintDialog1.Document = PrintDocument1"
                mystring += vbCrLf
                mystring += "    PrintDialog1.PrinterSettings = PrintDocument1.PrinterSettings"
                mystring += vbCrLf
                mystring += "    PrintDialog1.AllowSomePages = True"
                mystring += vbCrLf
                mystring += "    If PrintDialog1.ShowDialog = DialogResult.OK Then"
                mystring += vbCrLf
                mystring += "        PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings"
                mystring += vbCrLf
                mystring += "        PrintDocument1.Print()"
                mystring += vbCrLf
                mystring += "    End If"
                mystring += vbCrLf
                mystring += "End Sub"

            Case "Sort Array Alphabetically"

                mystring += "Dim myArray(3) As String = {""one"", ""two"", ""three""}"
                mystring += vbCrLf
                mystring += "Dim thelist As String"
                mystring += vbCrLf
                ' Array.Sort orders the strings in ascending order. The loop then joins the
                ' non-empty entries into thelist with no separator between them.
                mystring += "Array.Sort(myArray)"
                mystring += vbCrLf
                mystring += "For Each str As String In myArray"
                mystring += vbCrLf
                mystring += "    If String.IsNullOrEmpty(str) Then"
                mystring += vbCrLf
                mystring += "        Continue For"
                mystring += vbCrLf
                mystring += "    Else"
                mystring += vbCrLf
                mystring += "        thelist += str"
                mystring += vbCrLf
                mystring += "    End If"
                mystring += vbCrLf
                mystring += "Next"

            Case "Sort Array Reverse Alphabetically"

                mystring += "Dim myArray(3) As String = {""one"", ""two"", ""three""}"
                mystring += vbCrLf
                mystring += "Dim thelist As String"
                mystring += vbCrLf
                mystring += "Array.Sort(myArray)"
                mystring += vbCrLf
                ' The only difference from the previous case is this Reverse call after Sort,
                ' which turns ascending order into descending.
                mystring += "Array.Reverse(myArray)"
                mystring += vbCrLf
                mystring += "For Each str As String In myArray"
                mystring += vbCrLf
                mystring += "    If String.IsNullOrEmpty(str) Then"
                mystring += vbCrLf
                mystring += "        Continue For"
                mystring += vbCrLf
                mystring += "    Else"
                mystring += vbCrLf
                mystring += "        thelist += str"
                mystring += vbCrLf
                mystring += "    End If"
                mystring += vbCrLf
                mystring += "Next"

            Case Else

                ' Leaving here skips the assignment at the end, so for an unmatched caption
                ' TextBox1 keeps the previous snippet instead of being cleared.
                Exit Sub

        End Select

        ' A shared tail for every matched case: two line breaks after the last line of the
        ' snippet, matching the two at the start.
        mystring += vbCrLf
        mystring += vbCrLf


        ' A single assignment replaces the whole contents of the box. This text is the only state
        ' that Button1_Click reads.
        TextBox1.Text = mystring

    End Sub

    ''' <summary>
    ''' Copies whatever TextBox1 currently holds, whether a generated snippet or text the user
    ''' typed.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Clipboard.SetText rejects Nothing and the empty string by throwing, so this check turns
        ' an empty box into a silent no-op.
        If (Not String.IsNullOrEmpty(TextBox1.Text)) Then

            ' The text replaces whatever was on the clipboard, stored in plain-text format.
            Clipboard.SetText(Me.TextBox1.Text, TextDataFormat.Text)
            ' The message is shown only after SetText returns. If the clipboard cannot be opened,
            ' the exception leaves the handler before this line.
            MessageBox.Show("You have copied to your clipboard!")

        End If

    End Sub

    ''' <summary>
    ''' Opens the same fixed address that the "Link to a Web Site" snippet shows, using that
    ''' snippet's own two lines.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        Dim url As String = "http://www.samplesoftware.example"
        ' Process.Start receives an address, not a program path, so it opens outside this
        ' application rather than in the embedded browser.
        Process.Start(url)

    End Sub

End Class
