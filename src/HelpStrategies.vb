''' <summary>
''' A help dialog that fills a text box, when it loads, with a fixed description of the program and
''' the Sudoku solving strategies it uses, and closes with an OK result when its button is pressed.
''' The load handler must run before the text box has any content, since the text is set only here.
''' The button handler only sets the form's result, which ends a modal ShowDialog call and returns
''' OK to the caller. No state is shared beyond the text box contents.
''' </summary>
Public Class HelpStrategies

    ''' <summary>
    ''' Runs once when the form is first loaded, before it is shown, so the help text is in place
    ''' the moment the dialog appears and the user never sees an empty box.
    ''' </summary>
    Private Sub HelpStrategies_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The whole message is one string built with ampersand concatenation and underscore line
        ' continuations, so it is a single assignment; a vbCrLf ends a line and a doubled vbCrLf
        ' leaves a blank line between groups of strategies. Changing the wording means editing
        ' these literals directly, keeping each continuation underscore and the ampersand before
        ' it, or the statement will not compile.
        TextBox1.Text = "This computer program was written by Alex P. Morgan, initially using Visual Basic .NET 2003. With a latter release of VB .NET, the program has been upgraded and enhanced using Visual Basic .NET 2005 via Microsoft Visual Studio 2005. The program requires the .NET Framework version 2.0 to be on the machine to run. It comes with Visual Studio 2005 or can be downloaded from the Microsoft web site. " & vbCrLf & _
        "The program really does think through the possible strategies that a human would do, but it does it so much more quickly and thoroughly! " & vbCrLf & vbCrLf & _
        "After being introduced to Suduko in March of 2006 by my nephew, Sam, I thought about writing a program to solve the intriguing puzzle and to practically utilize the new programming language that I had been learning for the past month. Having written a computer program to solve the Rubik's Cube in my High School days, and hearing that Sudoku is being called the Rubik's Cube of the 21st century, I was even more motivated! To help me on my endeavor, I bought two books to teach me the strategies used to solve Suduko. I learned from the 'Suduko for Dummies (Volume 3)' and 'How to solve Sudoku: A step-by-step guide'. After learning most of the strategies and developing some of my own and practicing on some actual puzzles, (though never having attempted to solve an actual puzzle to completion), I set out to write my first major program in Visual Basic .NET. Within the first 24 hours I was able to produce a nice graphical user interface for the puzzle and have it functionally play the game with a user. Over the next two weeks, I enhanced it to be a fully functional game. It also serves as a tool to solve the puzzle. It is now able to solve all puzzles and deliver a step-by-stepsolution with strategies for the user! For most puzzles, the program will solve it within a second. For the hardest puzzles in the world, the program will take a few minutes, but it will also warn the user ahead of time." & vbCrLf & vbCrLf & _
        "The Suduko puzzle consists of a 9x9 grid of squares with some of the digits 1 through 9 placed in the grid. The object is to place the digits 1 through 9 in all the other empty squares so that each row, column, and 3x3 sub-grid has the digits used exactly once. " & vbCrLf & vbCrLf & _
        "The program uses the following strategies: " & vbCrLf & _
        "* 2 Rows, then 2 Columns " & vbCrLf & _
        "* 1 Row & 3-in-line, then 2 Columns " & vbCrLf & _
        "* 1 Row & implied 3-in-line, then 2 Columns " & vbCrLf & _
        "    (note, each Col could be ruled out either by the same digit appearing in the Col or one or two digit(s) occupying the square(s) in the column(s) that intersects the empty row)" & vbCrLf & vbCrLf & _
        "* 2 Columns, then 2 Rows " & vbCrLf & _
        "* 1 Column & 3-in-line, then 2 Rows " & vbCrLf & _
        "* 1 Column & implied 3-in-line, then 2 Rows " & vbCrLf & _
        "    (note, each Row could be ruled out either by the same digit appearing in the Row or one or two digit(s) occupying the square(s) in the Row(s) that intersects the empty column)" & vbCrLf & vbCrLf & _
        "* Missing Digit in Row" & vbCrLf & _
        "* Missing Digit in Col" & vbCrLf & _
        "* Missing Digit in Box" & vbCrLf & _
        "* Missing Digit in Row, Col & Box together" & vbCrLf & vbCrLf & _
        "* Lone Ranger (possible digit) in Box" & vbCrLf & _
        "* Lone Ranger (possible digit) in Row" & vbCrLf & _
        "* Lone Ranger (possible digit) in Col" & vbCrLf & vbCrLf & _
        "* Twins - 2 squares each missing the same two digits, followed by another Lone Ranger of Box, Row & Col" & vbCrLf & _
        "* Fifty-Fifty Guess - a squre is missing two digits, so a guess is made for one; if further solving of the  puzzle fails to produce a solution, backtrack and undo  all digits since the guess, then try the other number" & vbCrLf & vbCrLf & _
        "* Brute Force - permuting all remaining digits for each row and analyzing the combination for a solution" & vbCrLf & _
        "(the algorithm was uniquely developed and it's efficiency has been greatly improved since it's inception, by adding some logic and intelligence to discard most permutations)" & vbCrLf & vbCrLf & _
        "After placing all the digits and there are no empty squares remaining, the program will verify that each of the digits 1 through 9 appear in each row, column, and box."

        ' Setting the selection to start 0 and length 0 puts the caret at the start with nothing
        ' highlighted, so the box opens scrolled to the top instead of showing the text as
        ' selected.
        TextBox1.Select(0, 0)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Assigning DialogResult to a form shown with ShowDialog closes it and makes ShowDialog
        ' return OK, so no explicit Close call is needed.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
