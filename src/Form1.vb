''' <summary>
''' Fills a month list when the form loads. On each button click it maps the chosen month and the
''' amount typed in TextBox1 to a fixed value and writes it into TextBox2. The mapping is a single
''' If/ElseIf chain with four amount bands per month, and every month uses the same band edges of
''' 1000, 5000, 50000 and 500000. ComboBox1 is the only state the two main handlers share: Load
''' supplies its entries and the click handler reads back its text. Two menu handlers either show a
''' modal message box or end the process.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Runs before the form is first shown, so the month list is already filled by the time the
    ''' user can pick a month and click.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' These spellings must stay identical to the ones tested in Button1_Click, because the
        ' month is matched by exact text, not by list index.
        Dim Months() As String = New String() {"يناير", "فبراير", "مارس", "ابريل", "مايو", "يونيه", "يوليه", "اغسطس", "سبتمبر", "اكتوبر", "نوفمبر", "ديسمبر"}
        ' AddRange keeps the array order, so the list runs from the first entry to the twelfth.
        ' The click handler never relies on that order, only on the text of the chosen entry.
        Me.ComboBox1.Items.AddRange(Months)

    End Sub

    ''' <summary>
    ''' Eleven of the months take their four values as 0.75, 2.5, 3.5 and 6 times a month factor.
    ''' The factor is 1 for "يوليه" and rises by one each month to 11 for "مايو". For example,
    ''' "مارس" has factor 9, giving 6.75, 22.5, 31.5 and 54. Nothing computes these values, so each
    ''' branch holds its result as a literal.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Each comparison converts TextBox1.Text to a number at run time, and And evaluates both
        ' sides, so an empty or non-numeric amount is caught first and clears TextBox2 whichever
        ' month is chosen. Bands are half-open: 999 falls in the first band and 1000 in the second,
        ' and negative amounts land in the first. Amounts of 500000 or more, or month text not in
        ' the list, match no branch and clear TextBox2 as well.
        If Not IsNumeric(TextBox1.Text) Then
            ' Clearing the box, rather than leaving it as it was, keeps a bad amount from showing
            ' the result of an earlier click.
            TextBox2.Text = ""

        ElseIf ComboBox1.Text = "يناير" And TextBox1.Text < 1000 Then
            ' The number is turned into text using the current culture, so the decimal separator
            ' shown follows the regional settings.
            TextBox2.Text = 5.25

        ElseIf ComboBox1.Text = "يناير" And (TextBox1.Text >= 1000 And TextBox1.Text < 5000) Then
            TextBox2.Text = 17.5

        ElseIf ComboBox1.Text = "يناير" And (TextBox1.Text >= 5000 And TextBox1.Text < 50000) Then
            ' For example, January with 4999 shows 17.5 and with 5000 shows 24.5.
            TextBox2.Text = 24.5

        ElseIf ComboBox1.Text = "يناير" And (TextBox1.Text >= 50000 And TextBox1.Text < 500000) Then
            ' The top band ends strictly below 500000, so January with 499999 shows 42 and with
            ' 500000 shows nothing.
            TextBox2.Text = 42



        ElseIf ComboBox1.Text = "فبراير" And TextBox1.Text < 1000 Then
            TextBox2.Text = 6


        ElseIf ComboBox1.Text = "فبراير" And (TextBox1.Text >= 1000 And TextBox1.Text < 5000) Then
            TextBox2.Text = 20

        ElseIf ComboBox1.Text = "فبراير" And (TextBox1.Text >= 5000 And TextBox1.Text < 50000) Then
            TextBox2.Text = 28

        ElseIf ComboBox1.Text = "فبراير" And (TextBox1.Text >= 50000 And TextBox1.Text < 500000) Then
            TextBox2.Text = 48

        ElseIf ComboBox1.Text = "مارس" And TextBox1.Text < 1000 Then
            TextBox2.Text = 6.75


        ElseIf ComboBox1.Text = "مارس" And (TextBox1.Text >= 1000 And TextBox1.Text < 5000) Then
            TextBox2.Text = 22.5

        ElseIf ComboBox1.Text = "مارس" And (TextBox1.Text >= 5000 And TextBox1.Text < 50000) Then
            TextBox2.Text = 31.5

        ElseIf ComboBox1.Text = "مارس" And (TextBox1.Text >= 50000 And TextBox1.Text < 500000) Then
            TextBox2.Text = 54

        ElseIf ComboBox1.Text = "ابريل" And TextBox1.Text < 1000 Then
            TextBox2.Text = 7.5


        ElseIf ComboBox1.Text = "ابريل" And (TextBox1.Text >= 1000 And TextBox1.Text < 5000) Then
            TextBox2.Text = 25
        ElseIf ComboBox1.Text = "ابريل" And (TextBox1.Text >= 5000 And TextBox1.Text < 50000) Then
            TextBox2.Text = 35

        ElseIf ComboBox1.Text = "ابريل" And (TextBox1.Text >= 50000 And TextBox1.Text < 500000) Then
            TextBox2.Text = 60


        ElseIf ComboBox1.Text = "مايو" And TextBox1.Text < 1000 Then
            TextBox2.Text = 8.25


        ElseIf ComboBox1.Text = "مايو" And (TextBox1.Text >= 1000 And TextBox1.Text < 5000) Then
            TextBox2.Text = 27.5

        ElseIf ComboBox1.Text = "مايو" And (TextBox1.Text >= 5000 And TextBox1.Text < 50000) Then
            TextBox2.Text = 38.5

        ElseIf ComboBox1.Text = "مايو" And (TextBox1.Text >= 50000 And TextBox1.Text < 500000) Then
            TextBox2.Text = 66


        ElseIf ComboBox1.Text = "يونيه" And TextBox1.Text < 1000 Then
            ' These four values do not follow the factor pattern: 12 times the base row would give
            ' 9, 30, 42 and 72, but this month uses 10, 30, 40 and 70.
            TextBox2.Text = 10


        ElseIf ComboBox1.Text = "يونيه" And (TextBox1.Text >= 1000 And TextBox1.Text < 5000) Then
            TextBox2.Text = 30

        ElseIf ComboBox1.Text = "يونيه" And (TextBox1.Text >= 5000 And TextBox1.Text < 50000) Then
            TextBox2.Text = 40


        ElseIf ComboBox1.Text = "يونيه" And (TextBox1.Text >= 50000 And TextBox1.Text < 500000) Then
            TextBox2.Text = 70


        ElseIf ComboBox1.Text = "يوليه" And TextBox1.Text < 1000 Then
            ' This month has factor 1, so its branches hold the base row itself that the other
            ' months scale.
            TextBox2.Text = 0.75


        ElseIf ComboBox1.Text = "يوليه" And (TextBox1.Text >= 1000 And TextBox1.Text < 5000) Then
            TextBox2.Text = 2.5

        ElseIf ComboBox1.Text = "يوليه" And (TextBox1.Text >= 5000 And TextBox1.Text < 50000) Then
            TextBox2.Text = 3.5

        ElseIf ComboBox1.Text = "يوليه" And (TextBox1.Text >= 50000 And TextBox1.Text < 500000) Then
            TextBox2.Text = 6


        ElseIf ComboBox1.Text = "اغسطس" And TextBox1.Text < 1000 Then
            TextBox2.Text = 1.5


        ElseIf ComboBox1.Text = "اغسطس" And (TextBox1.Text >= 1000 And TextBox1.Text < 5000) Then
            TextBox2.Text = 5

        ElseIf ComboBox1.Text = "اغسطس" And (TextBox1.Text >= 5000 And TextBox1.Text < 50000) Then
            TextBox2.Text = 7

        ElseIf ComboBox1.Text = "اغسطس" And (TextBox1.Text >= 50000 And TextBox1.Text < 500000) Then
            TextBox2.Text = 12


        ElseIf ComboBox1.Text = "سبتمبر" And TextBox1.Text < 1000 Then
            TextBox2.Text = 2.25


        ElseIf ComboBox1.Text = "سبتمبر" And (TextBox1.Text >= 1000 And TextBox1.Text < 5000) Then
            TextBox2.Text = 7.5

        ElseIf ComboBox1.Text = "سبتمبر" And (TextBox1.Text >= 5000 And TextBox1.Text < 50000) Then
            TextBox2.Text = 10.5

        ElseIf ComboBox1.Text = "سبتمبر" And (TextBox1.Text >= 50000 And TextBox1.Text < 500000) Then
            TextBox2.Text = 18


        ElseIf ComboBox1.Text = "اكتوبر" And TextBox1.Text < 1000 Then
            TextBox2.Text = 3


        ElseIf ComboBox1.Text = "اكتوبر" And (TextBox1.Text >= 1000 And TextBox1.Text < 5000) Then
            TextBox2.Text = 10

        ElseIf ComboBox1.Text = "اكتوبر" And (TextBox1.Text >= 5000 And TextBox1.Text < 50000) Then
            TextBox2.Text = 14

        ElseIf ComboBox1.Text = "اكتوبر" And (TextBox1.Text >= 50000 And TextBox1.Text < 500000) Then
            TextBox2.Text = 24

        ElseIf ComboBox1.Text = "نوفمبر" And TextBox1.Text < 1000 Then
            TextBox2.Text = 3.75
        ElseIf ComboBox1.Text = "نوفمبر" And (TextBox1.Text >= 1000 And TextBox1.Text < 5000) Then
            TextBox2.Text = 12.5
        ElseIf ComboBox1.Text = "نوفمبر" And (TextBox1.Text >= 5000 And TextBox1.Text < 50000) Then
            TextBox2.Text = 17.5

        ElseIf ComboBox1.Text = "نوفمبر" And (TextBox1.Text >= 50000 And TextBox1.Text < 500000) Then
            TextBox2.Text = 30


        ElseIf ComboBox1.Text = "ديسمبر" And TextBox1.Text < 1000 Then
            TextBox2.Text = 4.5


        ElseIf ComboBox1.Text = "ديسمبر" And (TextBox1.Text >= 1000 And TextBox1.Text < 5000) Then
            TextBox2.Text = 15

        ElseIf ComboBox1.Text = "ديسمبر" And (TextBox1.Text >= 5000 And TextBox1.Text < 50000) Then
            TextBox2.Text = 21

        ElseIf ComboBox1.Text = "ديسمبر" And (TextBox1.Text >= 50000 And TextBox1.Text < 500000) Then
            ' This is the last of the forty-eight month and band tests. An amount at or above
            ' 500000 for any month gets past all of them and reaches the Else.
            TextBox2.Text = 36

        Else
            ' Also reached when no month has been picked yet, because the blank combo box text
            ' equals none of the twelve names tested above.
            TextBox2.Text = ""

        End If

    End Sub

    Private Sub مساعدهToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles مساعدهToolStripMenuItem.Click
        ' MsgBox shows a modal box with a single OK button and holds this handler until the user
        ' closes it. Nothing else on the form is read or changed.
        MsgBox("أخوكم كريم النجار ونرجوكم الدعاء لنا بصالح الاعمال")

    End Sub

    ''' <summary>
    ''' End stops the process at once, so FormClosing and FormClosed handlers do not run.
    ''' </summary>
    Private Sub خروجToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles خروجToolStripMenuItem1.Click
        End
    End Sub
End Class
