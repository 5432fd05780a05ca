''' <summary>
''' Totals ten numeric entry boxes and shows each entry's share of that total as a percentage in a
''' single window. Editing any of Suuchi1 through Suuchi10 re-sums all ten with Val and writes the
''' sum into Suuchi11. When that write changes Suuchi11's text, its TextChanged handler sums again
''' and fills Per1 through Per11 with each share, formatted to zero, one or two decimals depending
''' on which of RadioButton1 and RadioButton2 is checked. The three radio button handlers repeat
''' that computation, so changing the precision refreshes the percentages without retyping a value,
''' and a zero total replaces every percentage with the literal "0". Button3 clears names and zeroes
''' all values and percentages, and Button2 closes the form, which ends Main.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Entry point of the program. Windows Forms needs the single-threaded apartment attribute for
    ''' its controls and dialogs, and Application.Run shows the form and processes messages until it
    ''' closes, so Main returns only after the window is gone.
    ''' </summary>
    <STAThread()> Shared Sub Main()
        Application.Run(New Form1())
    End Sub

    Public Sub New()
        ' The base Form constructor has to run before InitializeComponent creates the text boxes
        ' and radio buttons that every handler below reads.
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' This is the form passed to Application.Run, so closing it ends the message loop and with
        ' it the program.
        Me.Close()
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Empties the ten name boxes; these take part in no calculation, so clearing them triggers
        ' nothing else.
        Meisyou1.Text = ""
        Meisyou2.Text = ""
        Meisyou3.Text = ""
        Meisyou4.Text = ""
        Meisyou5.Text = ""
        Meisyou6.Text = ""
        Meisyou7.Text = ""
        Meisyou8.Text = ""
        Meisyou9.Text = ""
        Meisyou10.Text = ""
        ' Each value assignment raises that box's TextChanged handler if the text actually
        ' changes, so while the boxes are zeroed one by one, Suuchi11 is rewritten with a running
        ' partial total and the percentages are recomputed along the way.
        Suuchi1.Text = "0"
        Suuchi2.Text = "0"
        Suuchi3.Text = "0"
        Suuchi4.Text = "0"
        Suuchi5.Text = "0"
        Suuchi6.Text = "0"
        Suuchi7.Text = "0"
        Suuchi8.Text = "0"
        Suuchi9.Text = "0"
        Suuchi10.Text = "0"
        Suuchi11.Text = "0"
        ' The Per boxes get the same literal "0" that the zero-total branch of the recalculation
        ' writes, not a formatted "0%".
        Per1.Text = "0"
        Per2.Text = "0"
        Per3.Text = "0"
        Per4.Text = "0"
        Per5.Text = "0"
        Per6.Text = "0"
        Per7.Text = "0"
        Per8.Text = "0"
        Per9.Text = "0"
        Per10.Text = "0"
        Per11.Text = "0"

    End Sub

    ''' <summary>
    ''' Recomputes the total when the first value changes. Val reads only the leading numeric part
    ''' of each box, so empty or non-numeric text counts as 0 and "12abc" counts as 12, and a bad
    ''' entry in one box never stops the sum.
    ''' </summary>
    Private Sub Suuchi1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Suuchi1.TextChanged

        Dim wksu1 As Double
        Dim wksu2 As Double
        Dim wksu3 As Double
        Dim wksu4 As Double
        Dim wksu5 As Double
        Dim wksu6 As Double
        Dim wksu7 As Double
        Dim wksu8 As Double
        Dim wksu9 As Double
        Dim wksu10 As Double
        Dim wksu11 As Double
        Dim wksu12 As Double
        Dim wksu13 As Double
        Dim wksu14 As Double
        Dim wksu15 As Double

        ' All ten boxes are read again on every keystroke instead of adjusting a stored total, so
        ' the sum always matches what is currently on screen.
        wksu1 = Val(Suuchi1.Text)
        wksu2 = Val(Suuchi2.Text)
        wksu3 = Val(Suuchi3.Text)
        wksu4 = Val(Suuchi4.Text)
        wksu5 = Val(Suuchi5.Text)
        wksu6 = Val(Suuchi6.Text)
        wksu7 = Val(Suuchi7.Text)
        wksu8 = Val(Suuchi8.Text)
        wksu9 = Val(Suuchi9.Text)
        wksu10 = Val(Suuchi10.Text)

        '合計の自動計算
        wksu11 = wksu1 + wksu2 + wksu3 + wksu4 + wksu5 + wksu6 + wksu7 + wksu8 + wksu9 + wksu10

        ' Assigning a Double to Text relies on implicit conversion to its string form. When that
        ' string differs from Suuchi11's current text, Suuchi11_TextChanged runs and refreshes the
        ' percentages, so this line links a value edit to the Per boxes.
        Suuchi11.Text = wksu11

        ' Only this box's own value is checked. The warning appears after the total is already
        ' written, and the negative value stays both in the box and in the sum.
        If wksu1 < 0 Then MsgBox("0以上の数値を入力してください")

    End Sub

    ''' <summary>
    ''' Performs the same recalculation as Suuchi1_TextChanged, but the sign check tests the second
    ''' value instead of the first.
    ''' </summary>
    Private Sub Suuchi2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Suuchi2.TextChanged
        Dim wksu1 As Double
        Dim wksu2 As Double
        Dim wksu3 As Double
        Dim wksu4 As Double
        Dim wksu5 As Double
        Dim wksu6 As Double
        Dim wksu7 As Double
        Dim wksu8 As Double
        Dim wksu9 As Double
        Dim wksu10 As Double
        Dim wksu11 As Double
        Dim wksu12 As Double
        Dim wksu13 As Double
        Dim wksu14 As Double
        Dim wksu15 As Double

        wksu1 = Val(Suuchi1.Text)
        wksu2 = Val(Suuchi2.Text)
        wksu3 = Val(Suuchi3.Text)
        wksu4 = Val(Suuchi4.Text)
        wksu5 = Val(Suuchi5.Text)
        wksu6 = Val(Suuchi6.Text)
        wksu7 = Val(Suuchi7.Text)
        wksu8 = Val(Suuchi8.Text)
        wksu9 = Val(Suuchi9.Text)
        wksu10 = Val(Suuchi10.Text)

        '合計の自動計算
        wksu11 = wksu1 + wksu2 + wksu3 + wksu4 + wksu5 + wksu6 + wksu7 + wksu8 + wksu9 + wksu10

        ' As in the first handler, this write is what triggers the percentage refresh in
        ' Suuchi11_TextChanged.
        Suuchi11.Text = wksu11

        If wksu2 < 0 Then MsgBox("0以上の数値を入力してください")

    End Sub


    ''' <summary>
    ''' Performs the same recalculation for the third box. Typing "-5" here first passes through
    ''' "-", which Val reads as 0, so the warning appears only once the digit makes the value
    ''' negative.
    ''' </summary>
    Private Sub Suuchi3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Suuchi3.TextChanged

        Dim wksu1 As Double
        Dim wksu2 As Double
        Dim wksu3 As Double
        Dim wksu4 As Double
        Dim wksu5 As Double
        Dim wksu6 As Double
        Dim wksu7 As Double
        Dim wksu8 As Double
        Dim wksu9 As Double
        Dim wksu10 As Double
        Dim wksu11 As Double
        Dim wksu12 As Double
        Dim wksu13 As Double
        Dim wksu14 As Double
        Dim wksu15 As Double

        wksu1 = Val(Suuchi1.Text)
        wksu2 = Val(Suuchi2.Text)
        wksu3 = Val(Suuchi3.Text)
        wksu4 = Val(Suuchi4.Text)
        wksu5 = Val(Suuchi5.Text)
        wksu6 = Val(Suuchi6.Text)
        wksu7 = Val(Suuchi7.Text)
        wksu8 = Val(Suuchi8.Text)
        wksu9 = Val(Suuchi9.Text)
        wksu10 = Val(Suuchi10.Text)

        '合計の自動計算
        wksu11 = wksu1 + wksu2 + wksu3 + wksu4 + wksu5 + wksu6 + wksu7 + wksu8 + wksu9 + wksu10

        ' The total written here already includes any negative value, so it can be smaller than
        ' the largest single entry.
        Suuchi11.Text = wksu11

        If wksu3 < 0 Then MsgBox("0以上の数値を入力してください")

    End Sub

    ''' <summary>
    ''' Performs the same recalculation for the fourth box, and its sign check tests only the fourth
    ''' value.
    ''' </summary>
    Private Sub Suuchi4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Suuchi4.TextChanged

        Dim wksu1 As Double
        Dim wksu2 As Double
        Dim wksu3 As Double
        Dim wksu4 As Double
        Dim wksu5 As Double
        Dim wksu6 As Double
        Dim wksu7 As Double
        Dim wksu8 As Double
        Dim wksu9 As Double
        Dim wksu10 As Double
        Dim wksu11 As Double
        Dim wksu12 As Double
        Dim wksu13 As Double
        Dim wksu14 As Double
        Dim wksu15 As Double

        wksu1 = Val(Suuchi1.Text)
        wksu2 = Val(Suuchi2.Text)
        wksu3 = Val(Suuchi3.Text)
        wksu4 = Val(Suuchi4.Text)
        wksu5 = Val(Suuchi5.Text)
        wksu6 = Val(Suuchi6.Text)
        wksu7 = Val(Suuchi7.Text)
        wksu8 = Val(Suuchi8.Text)
        wksu9 = Val(Suuchi9.Text)
        wksu10 = Val(Suuchi10.Text)

        '合計の自動計算
        wksu11 = wksu1 + wksu2 + wksu3 + wksu4 + wksu5 + wksu6 + wksu7 + wksu8 + wksu9 + wksu10

        Suuchi11.Text = wksu11

        If wksu4 < 0 Then MsgBox("0以上の数値を入力してください")

    End Sub

    ''' <summary>
    ''' Performs the same recalculation for the fifth box. Decimals are accepted: "2.5" adds 2.5 to
    ''' the sum, because Val reads a period as the decimal point.
    ''' </summary>
    Private Sub Suuchi5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Suuchi5.TextChanged

        Dim wksu1 As Double
        Dim wksu2 As Double
        Dim wksu3 As Double
        Dim wksu4 As Double
        Dim wksu5 As Double
        Dim wksu6 As Double
        Dim wksu7 As Double
        Dim wksu8 As Double
        Dim wksu9 As Double
        Dim wksu10 As Double
        Dim wksu11 As Double
        Dim wksu12 As Double
        Dim wksu13 As Double
        Dim wksu14 As Double
        Dim wksu15 As Double

        wksu1 = Val(Suuchi1.Text)
        wksu2 = Val(Suuchi2.Text)
        wksu3 = Val(Suuchi3.Text)
        wksu4 = Val(Suuchi4.Text)
        wksu5 = Val(Suuchi5.Text)
        wksu6 = Val(Suuchi6.Text)
        wksu7 = Val(Suuchi7.Text)
        wksu8 = Val(Suuchi8.Text)
        wksu9 = Val(Suuchi9.Text)
        wksu10 = Val(Suuchi10.Text)

        '合計の自動計算
        wksu11 = wksu1 + wksu2 + wksu3 + wksu4 + wksu5 + wksu6 + wksu7 + wksu8 + wksu9 + wksu10

        Suuchi11.Text = wksu11

        If wksu5 < 0 Then MsgBox("0以上の数値を入力してください")

    End Sub

    ''' <summary>
    ''' Performs the same recalculation for the sixth box, testing the sixth value's sign.
    ''' </summary>
    Private Sub Suuchi6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Suuchi6.TextChanged

        Dim wksu1 As Double
        Dim wksu2 As Double
        Dim wksu3 As Double
        Dim wksu4 As Double
        Dim wksu5 As Double
        Dim wksu6 As Double
        Dim wksu7 As Double
        Dim wksu8 As Double
        Dim wksu9 As Double
        Dim wksu10 As Double
        Dim wksu11 As Double
        Dim wksu12 As Double
        Dim wksu13 As Double
        Dim wksu14 As Double
        Dim wksu15 As Double

        wksu1 = Val(Suuchi1.Text)
        wksu2 = Val(Suuchi2.Text)
        wksu3 = Val(Suuchi3.Text)
        wksu4 = Val(Suuchi4.Text)
        wksu5 = Val(Suuchi5.Text)
        wksu6 = Val(Suuchi6.Text)
        wksu7 = Val(Suuchi7.Text)
        wksu8 = Val(Suuchi8.Text)
        wksu9 = Val(Suuchi9.Text)
        wksu10 = Val(Suuchi10.Text)

        '合計の自動計算
        wksu11 = wksu1 + wksu2 + wksu3 + wksu4 + wksu5 + wksu6 + wksu7 + wksu8 + wksu9 + wksu10

        Suuchi11.Text = wksu11

        If wksu6 < 0 Then MsgBox("0以上の数値を入力してください")

    End Sub

    ''' <summary>
    ''' Performs the same recalculation for the seventh box, testing the seventh value's sign.
    ''' </summary>
    Private Sub Suuchi7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Suuchi7.TextChanged

        Dim wksu1 As Double
        Dim wksu2 As Double
        Dim wksu3 As Double
        Dim wksu4 As Double
        Dim wksu5 As Double
        Dim wksu6 As Double
        Dim wksu7 As Double
        Dim wksu8 As Double
        Dim wksu9 As Double
        Dim wksu10 As Double
        Dim wksu11 As Double
        Dim wksu12 As Double
        Dim wksu13 As Double
        Dim wksu14 As Double
        Dim wksu15 As Double

        wksu1 = Val(Suuchi1.Text)
        wksu2 = Val(Suuchi2.Text)
        wksu3 = Val(Suuchi3.Text)
        wksu4 = Val(Suuchi4.Text)
        wksu5 = Val(Suuchi5.Text)
        wksu6 = Val(Suuchi6.Text)
        wksu7 = Val(Suuchi7.Text)
        wksu8 = Val(Suuchi8.Text)
        wksu9 = Val(Suuchi9.Text)
        wksu10 = Val(Suuchi10.Text)

        '合計の自動計算
        wksu11 = wksu1 + wksu2 + wksu3 + wksu4 + wksu5 + wksu6 + wksu7 + wksu8 + wksu9 + wksu10

        Suuchi11.Text = wksu11

        If wksu7 < 0 Then MsgBox("0以上の数値を入力してください")

    End Sub

    ''' <summary>
    ''' Performs the same recalculation for the eighth box, testing the eighth value's sign.
    ''' </summary>
    Private Sub Suuchi8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Suuchi8.TextChanged

        Dim wksu1 As Double
        Dim wksu2 As Double
        Dim wksu3 As Double
        Dim wksu4 As Double
        Dim wksu5 As Double
        Dim wksu6 As Double
        Dim wksu7 As Double
        Dim wksu8 As Double
        Dim wksu9 As Double
        Dim wksu10 As Double
        Dim wksu11 As Double
        Dim wksu12 As Double
        Dim wksu13 As Double
        Dim wksu14 As Double
        Dim wksu15 As Double

        wksu1 = Val(Suuchi1.Text)
        wksu2 = Val(Suuchi2.Text)
        wksu3 = Val(Suuchi3.Text)
        wksu4 = Val(Suuchi4.Text)
        wksu5 = Val(Suuchi5.Text)
        wksu6 = Val(Suuchi6.Text)
        wksu7 = Val(Suuchi7.Text)
        wksu8 = Val(Suuchi8.Text)
        wksu9 = Val(Suuchi9.Text)
        wksu10 = Val(Suuchi10.Text)

        '合計の自動計算
        wksu11 = wksu1 + wksu2 + wksu3 + wksu4 + wksu5 + wksu6 + wksu7 + wksu8 + wksu9 + wksu10

        Suuchi11.Text = wksu11

        If wksu8 < 0 Then MsgBox("0以上の数値を入力してください")

    End Sub

    ''' <summary>
    ''' Performs the same recalculation for the ninth box, testing the ninth value's sign.
    ''' </summary>
    Private Sub Suuchi9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Suuchi9.TextChanged

        Dim wksu1 As Double
        Dim wksu2 As Double
        Dim wksu3 As Double
        Dim wksu4 As Double
        Dim wksu5 As Double
        Dim wksu6 As Double
        Dim wksu7 As Double
        Dim wksu8 As Double
        Dim wksu9 As Double
        Dim wksu10 As Double
        Dim wksu11 As Double
        Dim wksu12 As Double
        Dim wksu13 As Double
        Dim wksu14 As Double
        Dim wksu15 As Double

        wksu1 = Val(Suuchi1.Text)
        wksu2 = Val(Suuchi2.Text)
        wksu3 = Val(Suuchi3.Text)
        wksu4 = Val(Suuchi4.Text)
        wksu5 = Val(Suuchi5.Text)
        wksu6 = Val(Suuchi6.Text)
        wksu7 = Val(Suuchi7.Text)
        wksu8 = Val(Suuchi8.Text)
        wksu9 = Val(Suuchi9.Text)
        wksu10 = Val(Suuchi10.Text)

        '合計の自動計算
        wksu11 = wksu1 + wksu2 + wksu3 + wksu4 + wksu5 + wksu6 + wksu7 + wksu8 + wksu9 + wksu10

        Suuchi11.Text = wksu11

        If wksu9 < 0 Then MsgBox("0以上の数値を入力してください")

    End Sub

    ''' <summary>
    ''' Performs the same recalculation for the tenth and last input box. Suuchi11 is never part of
    ''' the sum itself.
    ''' </summary>
    Private Sub Suuchi10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Suuchi10.TextChanged

        Dim wksu1 As Double
        Dim wksu2 As Double
        Dim wksu3 As Double
        Dim wksu4 As Double
        Dim wksu5 As Double
        Dim wksu6 As Double
        Dim wksu7 As Double
        Dim wksu8 As Double
        Dim wksu9 As Double
        Dim wksu10 As Double
        Dim wksu11 As Double
        Dim wksu12 As Double
        Dim wksu13 As Double
        Dim wksu14 As Double
        Dim wksu15 As Double

        wksu1 = Val(Suuchi1.Text)
        wksu2 = Val(Suuchi2.Text)
        wksu3 = Val(Suuchi3.Text)
        wksu4 = Val(Suuchi4.Text)
        wksu5 = Val(Suuchi5.Text)
        wksu6 = Val(Suuchi6.Text)
        wksu7 = Val(Suuchi7.Text)
        wksu8 = Val(Suuchi8.Text)
        wksu9 = Val(Suuchi9.Text)
        wksu10 = Val(Suuchi10.Text)

        '合計の自動計算
        wksu11 = wksu1 + wksu2 + wksu3 + wksu4 + wksu5 + wksu6 + wksu7 + wksu8 + wksu9 + wksu10

        Suuchi11.Text = wksu11

        ' A MsgBox is modal, so further typing waits until the dialog is dismissed, and then the
        ' handler simply ends.
        If wksu10 < 0 Then MsgBox("0以上の数値を入力してください")

    End Sub

    ''' <summary>
    ''' Builds the percentage column. The sum is recomputed from the ten boxes instead of being read
    ''' from Suuchi11, so the shares come from exactly the values behind the total. Each Per box
    ''' receives part divided by total, passed through Format$ with a percent pattern, which
    ''' multiplies by 100 and rounds to the pattern's number of decimals.
    ''' </summary>
    Private Sub Suuchi11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Suuchi11.TextChanged
        Dim wksu1 As Double
        Dim wksu2 As Double
        Dim wksu3 As Double
        Dim wksu4 As Double
        Dim wksu5 As Double
        Dim wksu6 As Double
        Dim wksu7 As Double
        Dim wksu8 As Double
        Dim wksu9 As Double
        Dim wksu10 As Double
        Dim wksu11 As Double
        Dim wksu12 As Double
        Dim wksu13 As Double
        Dim wksu14 As Double
        Dim wksu15 As Double

        wksu1 = Val(Suuchi1.Text)
        wksu2 = Val(Suuchi2.Text)
        wksu3 = Val(Suuchi3.Text)
        wksu4 = Val(Suuchi4.Text)
        wksu5 = Val(Suuchi5.Text)
        wksu6 = Val(Suuchi6.Text)
        wksu7 = Val(Suuchi7.Text)
        wksu8 = Val(Suuchi8.Text)
        wksu9 = Val(Suuchi9.Text)
        wksu10 = Val(Suuchi10.Text)

        '合計の自動計算
        wksu11 = wksu1 + wksu2 + wksu3 + wksu4 + wksu5 + wksu6 + wksu7 + wksu8 + wksu9 + wksu10

        ' Replacing Suuchi11's text with the fresh sum means the zero test at the end of this
        ' handler sees the same number that was used as the divisor.
        Suuchi11.Text = CStr(wksu11)

        ' RadioButton1 selects whole percents. Example: values 1, 1 and 1 give a total of 3 and
        ' each share 0.3333, shown as "33%".
        If RadioButton1.Checked = True Then

            wksu12 = wksu1 / wksu11
            Per1.Text = Format$(wksu12, "0%")
            wksu13 = wksu2 / wksu11
            Per2.Text = Format$(wksu13, "0%")
            wksu14 = wksu3 / wksu11
            Per3.Text = Format$(wksu14, "0%")
            wksu15 = wksu4 / wksu11
            Per4.Text = Format$(wksu15, "0%")
            ' From here on, wksu2 to wksu8 are reused to hold the quotients for the fifth through
            ' eleventh rows. This works only because each reused variable's input was already
            ' consumed by an earlier line, and moving these pairs ahead of the first four would
            ' overwrite inputs before they are divided.
            wksu2 = wksu5 / wksu11
            Per5.Text = Format$(wksu2, "0%")
            wksu3 = wksu6 / wksu11
            Per6.Text = Format$(wksu3, "0%")
            wksu4 = wksu7 / wksu11
            Per7.Text = Format$(wksu4, "0%")
            wksu5 = wksu8 / wksu11
            Per8.Text = Format$(wksu5, "0%")
            wksu6 = wksu9 / wksu11
            Per9.Text = Format$(wksu6, "0%")
            wksu7 = wksu10 / wksu11
            Per10.Text = Format$(wksu7, "0%")
            ' The total divided by itself is 1 whenever the total is nonzero, so Per11 shows
            ' "100%" in this pattern's precision.
            wksu8 = wksu11 / wksu11
            Per11.Text = Format$(wksu8, "0%")

        ElseIf RadioButton2.Checked = True Then
            ' RadioButton2 selects one decimal, so the 1, 1, 1 example shows "33.3%" in each row
            ' and "100.0%" in Per11.
            wksu12 = wksu1 / wksu11
            Per1.Text = Format$(wksu12, "0.0%")
            wksu13 = wksu2 / wksu11
            Per2.Text = Format$(wksu13, "0.0%")
            wksu14 = wksu3 / wksu11
            Per3.Text = Format$(wksu14, "0.0%")
            wksu15 = wksu4 / wksu11
            Per4.Text = Format$(wksu15, "0.0%")
            wksu2 = wksu5 / wksu11
            Per5.Text = Format$(wksu2, "0.0%")
            wksu3 = wksu6 / wksu11
            Per6.Text = Format$(wksu3, "0.0%")
            wksu4 = wksu7 / wksu11
            Per7.Text = Format$(wksu4, "0.0%")
            wksu5 = wksu8 / wksu11
            Per8.Text = Format$(wksu5, "0.0%")
            wksu6 = wksu9 / wksu11
            Per9.Text = Format$(wksu6, "0.0%")
            wksu7 = wksu10 / wksu11
            Per10.Text = Format$(wksu7, "0.0%")
            wksu8 = wksu11 / wksu11
            Per11.Text = Format$(wksu8, "0.0%")

        Else

            ' Reached when neither of the first two buttons is checked, which covers RadioButton3
            ' and also the state where no button is checked. Two decimals are shown, so the
            ' example gives "33.33%".
            wksu12 = wksu1 / wksu11
            Per1.Text = Format$(wksu12, "0.00%")
            wksu13 = wksu2 / wksu11
            Per2.Text = Format$(wksu13, "0.00%")
            wksu14 = wksu3 / wksu11
            Per3.Text = Format$(wksu14, "0.00%")
            wksu15 = wksu4 / wksu11
            Per4.Text = Format$(wksu15, "0.00%")
            wksu2 = wksu5 / wksu11
            Per5.Text = Format$(wksu2, "0.00%")
            wksu3 = wksu6 / wksu11
            Per6.Text = Format$(wksu3, "0.00%")
            wksu4 = wksu7 / wksu11
            Per7.Text = Format$(wksu4, "0.00%")
            wksu5 = wksu8 / wksu11
            Per8.Text = Format$(wksu5, "0.00%")
            wksu6 = wksu9 / wksu11
            Per9.Text = Format$(wksu6, "0.00%")
            wksu7 = wksu10 / wksu11
            Per10.Text = Format$(wksu7, "0.00%")
            wksu8 = wksu11 / wksu11
            Per11.Text = Format$(wksu8, "0.00%")

        End If
        '初期設定、0のパーセント表示測
        If CDbl(Suuchi11.Text) = 0 Then
            ' The total is zero here, so every division above was a Double division by zero, which
            ' yields NaN or infinity instead of raising an exception. This block overwrites those
            ' formatted results with "0", and it must stay after the branches above for that to
            ' work.
            Per1.Text = "0"
            Per2.Text = "0"
            Per3.Text = "0"
            Per4.Text = "0"
            Per5.Text = "0"
            Per6.Text = "0"
            Per7.Text = "0"
            Per8.Text = "0"
            Per9.Text = "0"
            Per10.Text = "0"
            Per11.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Refreshes the percentages when the precision choice changes, repeating the Suuchi11
    ''' computation line for line. CheckedChanged is raised on the button being unchecked as well as
    ''' on the one being checked, so one click can run two of these handlers, and both read the
    ''' current Checked states and produce the same output.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Dim wksu1 As Double
        Dim wksu2 As Double
        Dim wksu3 As Double
        Dim wksu4 As Double
        Dim wksu5 As Double
        Dim wksu6 As Double
        Dim wksu7 As Double
        Dim wksu8 As Double
        Dim wksu9 As Double
        Dim wksu10 As Double
        Dim wksu11 As Double
        Dim wksu12 As Double
        Dim wksu13 As Double
        Dim wksu14 As Double
        Dim wksu15 As Double

        wksu1 = Val(Suuchi1.Text)
        wksu2 = Val(Suuchi2.Text)
        wksu3 = Val(Suuchi3.Text)
        wksu4 = Val(Suuchi4.Text)
        wksu5 = Val(Suuchi5.Text)
        wksu6 = Val(Suuchi6.Text)
        wksu7 = Val(Suuchi7.Text)
        wksu8 = Val(Suuchi8.Text)
        wksu9 = Val(Suuchi9.Text)
        wksu10 = Val(Suuchi10.Text)

        '合計の自動計算
        wksu11 = wksu1 + wksu2 + wksu3 + wksu4 + wksu5 + wksu6 + wksu7 + wksu8 + wksu9 + wksu10

        ' Writing the total also raises Suuchi11_TextChanged if the text differs, and that handler
        ' fills the same Per boxes this method is about to fill.
        Suuchi11.Text = CStr(wksu11)

        If RadioButton1.Checked = True Then

            ' When this button is being unchecked, its Checked is already False, so control falls
            ' to whichever branch matches the newly selected button.
            wksu12 = wksu1 / wksu11
            Per1.Text = Format$(wksu12, "0%")
            wksu13 = wksu2 / wksu11
            Per2.Text = Format$(wksu13, "0%")
            wksu14 = wksu3 / wksu11
            Per3.Text = Format$(wksu14, "0%")
            wksu15 = wksu4 / wksu11
            Per4.Text = Format$(wksu15, "0%")
            ' The same reuse order as in Suuchi11_TextChanged applies: the four-variable prefix
            ' must be computed before wksu2 onward is overwritten.
            wksu2 = wksu5 / wksu11
            Per5.Text = Format$(wksu2, "0%")
            wksu3 = wksu6 / wksu11
            Per6.Text = Format$(wksu3, "0%")
            wksu4 = wksu7 / wksu11
            Per7.Text = Format$(wksu4, "0%")
            wksu5 = wksu8 / wksu11
            Per8.Text = Format$(wksu5, "0%")
            wksu6 = wksu9 / wksu11
            Per9.Text = Format$(wksu6, "0%")
            wksu7 = wksu10 / wksu11
            Per10.Text = Format$(wksu7, "0%")
            wksu8 = wksu11 / wksu11
            Per11.Text = Format$(wksu8, "0%")

        ElseIf RadioButton2.Checked = True Then
            ' One-decimal branch; a share of 0.125 is shown as "12.5%".
            wksu12 = wksu1 / wksu11
            Per1.Text = Format$(wksu12, "0.0%")
            wksu13 = wksu2 / wksu11
            Per2.Text = Format$(wksu13, "0.0%")
            wksu14 = wksu3 / wksu11
            Per3.Text = Format$(wksu14, "0.0%")
            wksu15 = wksu4 / wksu11
            Per4.Text = Format$(wksu15, "0.0%")
            wksu2 = wksu5 / wksu11
            Per5.Text = Format$(wksu2, "0.0%")
            wksu3 = wksu6 / wksu11
            Per6.Text = Format$(wksu3, "0.0%")
            wksu4 = wksu7 / wksu11
            Per7.Text = Format$(wksu4, "0.0%")
            wksu5 = wksu8 / wksu11
            Per8.Text = Format$(wksu5, "0.0%")
            wksu6 = wksu9 / wksu11
            Per9.Text = Format$(wksu6, "0.0%")
            wksu7 = wksu10 / wksu11
            Per10.Text = Format$(wksu7, "0.0%")
            wksu8 = wksu11 / wksu11
            Per11.Text = Format$(wksu8, "0.0%")

        Else

            ' Two-decimal branch; a share of 0.125 is shown as "12.50%".
            wksu12 = wksu1 / wksu11
            Per1.Text = Format$(wksu12, "0.00%")
            wksu13 = wksu2 / wksu11
            Per2.Text = Format$(wksu13, "0.00%")
            wksu14 = wksu3 / wksu11
            Per3.Text = Format$(wksu14, "0.00%")
            wksu15 = wksu4 / wksu11
            Per4.Text = Format$(wksu15, "0.00%")
            wksu2 = wksu5 / wksu11
            Per5.Text = Format$(wksu2, "0.00%")
            wksu3 = wksu6 / wksu11
            Per6.Text = Format$(wksu3, "0.00%")
            wksu4 = wksu7 / wksu11
            Per7.Text = Format$(wksu4, "0.00%")
            wksu5 = wksu8 / wksu11
            Per8.Text = Format$(wksu5, "0.00%")
            wksu6 = wksu9 / wksu11
            Per9.Text = Format$(wksu6, "0.00%")
            wksu7 = wksu10 / wksu11
            Per10.Text = Format$(wksu7, "0.00%")
            wksu8 = wksu11 / wksu11
            Per11.Text = Format$(wksu8, "0.00%")

        End If
        '初期設定、0のパーセント表示測
        If CDbl(Suuchi11.Text) = 0 Then
            ' This zero-total override runs after any branch, replacing NaN or infinity text with
            ' "0".
            Per1.Text = "0"
            Per2.Text = "0"
            Per3.Text = "0"
            Per4.Text = "0"
            Per5.Text = "0"
            Per6.Text = "0"
            Per7.Text = "0"
            Per8.Text = "0"
            Per9.Text = "0"
            Per10.Text = "0"
            Per11.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Performs the same refresh as RadioButton1's handler; which format is applied depends only on
    ''' the Checked states at the moment it runs, not on which button raised the event.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Dim wksu1 As Double
        Dim wksu2 As Double
        Dim wksu3 As Double
        Dim wksu4 As Double
        Dim wksu5 As Double
        Dim wksu6 As Double
        Dim wksu7 As Double
        Dim wksu8 As Double
        Dim wksu9 As Double
        Dim wksu10 As Double
        Dim wksu11 As Double
        Dim wksu12 As Double
        Dim wksu13 As Double
        Dim wksu14 As Double
        Dim wksu15 As Double

        wksu1 = Val(Suuchi1.Text)
        wksu2 = Val(Suuchi2.Text)
        wksu3 = Val(Suuchi3.Text)
        wksu4 = Val(Suuchi4.Text)
        wksu5 = Val(Suuchi5.Text)
        wksu6 = Val(Suuchi6.Text)
        wksu7 = Val(Suuchi7.Text)
        wksu8 = Val(Suuchi8.Text)
        wksu9 = Val(Suuchi9.Text)
        wksu10 = Val(Suuchi10.Text)

        '合計の自動計算
        wksu11 = wksu1 + wksu2 + wksu3 + wksu4 + wksu5 + wksu6 + wksu7 + wksu8 + wksu9 + wksu10

        ' If the ten boxes are unchanged, the sum produces the same string and no extra
        ' TextChanged is expected.
        Suuchi11.Text = CStr(wksu11)

        If RadioButton1.Checked = True Then

            wksu12 = wksu1 / wksu11
            Per1.Text = Format$(wksu12, "0%")
            wksu13 = wksu2 / wksu11
            Per2.Text = Format$(wksu13, "0%")
            wksu14 = wksu3 / wksu11
            Per3.Text = Format$(wksu14, "0%")
            wksu15 = wksu4 / wksu11
            Per4.Text = Format$(wksu15, "0%")
            ' Scratch reuse starts here as in the other copies, and each overwritten variable has
            ' already served as a numerator.
            wksu2 = wksu5 / wksu11
            Per5.Text = Format$(wksu2, "0%")
            wksu3 = wksu6 / wksu11
            Per6.Text = Format$(wksu3, "0%")
            wksu4 = wksu7 / wksu11
            Per7.Text = Format$(wksu4, "0%")
            wksu5 = wksu8 / wksu11
            Per8.Text = Format$(wksu5, "0%")
            wksu6 = wksu9 / wksu11
            Per9.Text = Format$(wksu6, "0%")
            wksu7 = wksu10 / wksu11
            Per10.Text = Format$(wksu7, "0%")
            wksu8 = wksu11 / wksu11
            Per11.Text = Format$(wksu8, "0%")

        ElseIf RadioButton2.Checked = True Then
            ' Whole-percent rounding can make the first ten rows add up to other than 100; for
            ' example 1, 1 and 1 gives 33% three times, or 99%.
            wksu12 = wksu1 / wksu11
            Per1.Text = Format$(wksu12, "0.0%")
            wksu13 = wksu2 / wksu11
            Per2.Text = Format$(wksu13, "0.0%")
            wksu14 = wksu3 / wksu11
            Per3.Text = Format$(wksu14, "0.0%")
            wksu15 = wksu4 / wksu11
            Per4.Text = Format$(wksu15, "0.0%")
            wksu2 = wksu5 / wksu11
            Per5.Text = Format$(wksu2, "0.0%")
            wksu3 = wksu6 / wksu11
            Per6.Text = Format$(wksu3, "0.0%")
            wksu4 = wksu7 / wksu11
            Per7.Text = Format$(wksu4, "0.0%")
            wksu5 = wksu8 / wksu11
            Per8.Text = Format$(wksu5, "0.0%")
            wksu6 = wksu9 / wksu11
            Per9.Text = Format$(wksu6, "0.0%")
            wksu7 = wksu10 / wksu11
            Per10.Text = Format$(wksu7, "0.0%")
            wksu8 = wksu11 / wksu11
            Per11.Text = Format$(wksu8, "0.0%")

        Else

            ' Rounding also affects the two-decimal rows: two of three equal shares each show
            ' "33.33%", while Per11 shows "100.00%".
            wksu12 = wksu1 / wksu11
            Per1.Text = Format$(wksu12, "0.00%")
            wksu13 = wksu2 / wksu11
            Per2.Text = Format$(wksu13, "0.00%")
            wksu14 = wksu3 / wksu11
            Per3.Text = Format$(wksu14, "0.00%")
            wksu15 = wksu4 / wksu11
            Per4.Text = Format$(wksu15, "0.00%")
            wksu2 = wksu5 / wksu11
            Per5.Text = Format$(wksu2, "0.00%")
            wksu3 = wksu6 / wksu11
            Per6.Text = Format$(wksu3, "0.00%")
            wksu4 = wksu7 / wksu11
            Per7.Text = Format$(wksu4, "0.00%")
            wksu5 = wksu8 / wksu11
            Per8.Text = Format$(wksu5, "0.00%")
            wksu6 = wksu9 / wksu11
            Per9.Text = Format$(wksu6, "0.00%")
            wksu7 = wksu10 / wksu11
            Per10.Text = Format$(wksu7, "0.00%")
            wksu8 = wksu11 / wksu11
            Per11.Text = Format$(wksu8, "0.00%")

        End If
        '初期設定、0のパーセント表示測
        If CDbl(Suuchi11.Text) = 0 Then
            ' An all-zero or all-empty set of inputs ends here, so the Per boxes show "0" instead
            ' of a percent string.
            Per1.Text = "0"
            Per2.Text = "0"
            Per3.Text = "0"
            Per4.Text = "0"
            Per5.Text = "0"
            Per6.Text = "0"
            Per7.Text = "0"
            Per8.Text = "0"
            Per9.Text = "0"
            Per10.Text = "0"
            Per11.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Its own Checked state is never tested: this handler only triggers the refresh, and the Else
    ''' branch supplies the two-decimal format whenever RadioButton3 is the selected one.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        Dim wksu1 As Double
        Dim wksu2 As Double
        Dim wksu3 As Double
        Dim wksu4 As Double
        Dim wksu5 As Double
        Dim wksu6 As Double
        Dim wksu7 As Double
        Dim wksu8 As Double
        Dim wksu9 As Double
        Dim wksu10 As Double
        Dim wksu11 As Double
        Dim wksu12 As Double
        Dim wksu13 As Double
        Dim wksu14 As Double
        Dim wksu15 As Double

        wksu1 = Val(Suuchi1.Text)
        wksu2 = Val(Suuchi2.Text)
        wksu3 = Val(Suuchi3.Text)
        wksu4 = Val(Suuchi4.Text)
        wksu5 = Val(Suuchi5.Text)
        wksu6 = Val(Suuchi6.Text)
        wksu7 = Val(Suuchi7.Text)
        wksu8 = Val(Suuchi8.Text)
        wksu9 = Val(Suuchi9.Text)
        wksu10 = Val(Suuchi10.Text)

        '合計の自動計算
        wksu11 = wksu1 + wksu2 + wksu3 + wksu4 + wksu5 + wksu6 + wksu7 + wksu8 + wksu9 + wksu10

        ' Because the sum is rebuilt from Val of each box, switching precision never depends on
        ' what Suuchi11 showed before.
        Suuchi11.Text = CStr(wksu11)

        If RadioButton1.Checked = True Then

            wksu12 = wksu1 / wksu11
            Per1.Text = Format$(wksu12, "0%")
            wksu13 = wksu2 / wksu11
            Per2.Text = Format$(wksu13, "0%")
            wksu14 = wksu3 / wksu11
            Per3.Text = Format$(wksu14, "0%")
            wksu15 = wksu4 / wksu11
            Per4.Text = Format$(wksu15, "0%")
            ' The fifth row's quotient is written into wksu2, whose original input was already
            ' used for the second row above.
            wksu2 = wksu5 / wksu11
            Per5.Text = Format$(wksu2, "0%")
            wksu3 = wksu6 / wksu11
            Per6.Text = Format$(wksu3, "0%")
            wksu4 = wksu7 / wksu11
            Per7.Text = Format$(wksu4, "0%")
            wksu5 = wksu8 / wksu11
            Per8.Text = Format$(wksu5, "0%")
            wksu6 = wksu9 / wksu11
            Per9.Text = Format$(wksu6, "0%")
            wksu7 = wksu10 / wksu11
            Per10.Text = Format$(wksu7, "0%")
            wksu8 = wksu11 / wksu11
            Per11.Text = Format$(wksu8, "0%")

        ElseIf RadioButton2.Checked = True Then
            wksu12 = wksu1 / wksu11
            Per1.Text = Format$(wksu12, "0.0%")
            wksu13 = wksu2 / wksu11
            Per2.Text = Format$(wksu13, "0.0%")
            wksu14 = wksu3 / wksu11
            Per3.Text = Format$(wksu14, "0.0%")
            wksu15 = wksu4 / wksu11
            Per4.Text = Format$(wksu15, "0.0%")
            ' With one decimal, a share of 2/3 is shown as "66.7%".
            wksu2 = wksu5 / wksu11
            Per5.Text = Format$(wksu2, "0.0%")
            wksu3 = wksu6 / wksu11
            Per6.Text = Format$(wksu3, "0.0%")
            wksu4 = wksu7 / wksu11
            Per7.Text = Format$(wksu4, "0.0%")
            wksu5 = wksu8 / wksu11
            Per8.Text = Format$(wksu5, "0.0%")
            wksu6 = wksu9 / wksu11
            Per9.Text = Format$(wksu6, "0.0%")
            wksu7 = wksu10 / wksu11
            Per10.Text = Format$(wksu7, "0.0%")
            wksu8 = wksu11 / wksu11
            Per11.Text = Format$(wksu8, "0.0%")

        Else

            wksu12 = wksu1 / wksu11
            Per1.Text = Format$(wksu12, "0.00%")
            wksu13 = wksu2 / wksu11
            Per2.Text = Format$(wksu13, "0.00%")
            wksu14 = wksu3 / wksu11
            Per3.Text = Format$(wksu14, "0.00%")
            wksu15 = wksu4 / wksu11
            Per4.Text = Format$(wksu15, "0.00%")
            ' With two decimals, a share of 2/3 is shown as "66.67%".
            wksu2 = wksu5 / wksu11
            Per5.Text = Format$(wksu2, "0.00%")
            wksu3 = wksu6 / wksu11
            Per6.Text = Format$(wksu3, "0.00%")
            wksu4 = wksu7 / wksu11
            Per7.Text = Format$(wksu4, "0.00%")
            wksu5 = wksu8 / wksu11
            Per8.Text = Format$(wksu5, "0.00%")
            wksu6 = wksu9 / wksu11
            Per9.Text = Format$(wksu6, "0.00%")
            wksu7 = wksu10 / wksu11
            Per10.Text = Format$(wksu7, "0.00%")
            wksu8 = wksu11 / wksu11
            Per11.Text = Format$(wksu8, "0.00%")

        End If
        '初期設定、0のパーセント表示測
        If CDbl(Suuchi11.Text) = 0 Then
            ' This block is reached only for a zero total, which, since negatives are allowed,
            ' also includes sums such as 5 + (-5).
            Per1.Text = "0"
            Per2.Text = "0"
            Per3.Text = "0"
            Per4.Text = "0"
            Per5.Text = "0"
            Per6.Text = "0"
            Per7.Text = "0"
            Per8.Text = "0"
            Per9.Text = "0"
            Per10.Text = "0"
            Per11.Text = "0"
        End If

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '初期設定、0のパーセント表示測
        If CDbl(Suuchi11.Text) = 0 Then
            ' Runs once before the form is first shown. CDbl reads whatever text Suuchi11 holds at
            ' load, and only a zero total leads to this "0" fill; otherwise the Per boxes keep
            ' their existing text until a value or radio button changes.
            Per1.Text = "0"
            Per2.Text = "0"
            Per3.Text = "0"
            Per4.Text = "0"
            Per5.Text = "0"
            Per6.Text = "0"
            Per7.Text = "0"
            Per8.Text = "0"
            Per9.Text = "0"
            Per10.Text = "0"
            Per11.Text = "0"
        End If

    End Sub

End Class
