''' <summary>
''' Suggests outside bets on a roulette table from the last two numbers spun. Number buttons write a
''' number into the Number control, and the Calculate button runs the prediction. Each calculation
''' pushes that number onto the front of History, classifies the newest and the one before it by
''' dozen, colour, parity, half and column, and fills Results with one suggestion per category at
''' rows 0 to 4 for any number from 0 to 36. Those rows decide which of twelve indicator controls is
''' shown. Reset empties both lists and hides the indicators, and two radio buttons swap the wheel
''' image between a single-zero and a double-zero layout, where both zeros enter the calculation as
''' 0.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
#Region "Calculation"
    ''' <summary>
    ''' Runs one full prediction step: reads Number, records it in History, derives five categories
    ''' for the two latest spins, writes one suggestion per category into Results and reveals the
    ''' matching indicator. Clicking again before a new number is picked records the same number a
    ''' second time, so the pair compared becomes that number twice.
    ''' </summary>
    Private Sub Calculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calculate.Click
        ' Category labels are Strings and are compared with string literals. Each zero case
        ' assigns the Integer 0, which Visual Basic stores as the string "0" that the later If
        ' chains test for. A number outside 0 to 36 matches no Case and leaves these as Nothing.
        Dim LastOneDozen As String
        Dim LastTwoDozen As String
        Dim LastOneRED As String
        Dim LastTwoRED As String
        Dim LastOneHalf As String
        Dim LastTwoHalf As String
        Dim LastOneNumber As Integer
        Dim LastTwoNumber As Integer
        Dim LastOneEVEN As String
        Dim LastTwoEVEN As String
        Dim LastOneColumn As String
        Dim LastTwoColumn As String

        ' An empty Number is treated as a spin of zero; assigning the Integer 0 to Text stores the
        ' string "0".
        If Number.Text = "" Then
            Number.Text = 0
        End If

        Label3.Text = "You should now bet on the following:"
        ' Results is cleared so the five Insert calls below land at rows 0 to 4 in order. Each
        ' Insert(n) needs n rows already present, which holds because, for every number from 0 to
        ' 36, each earlier category adds exactly one row.
        Results.Items.Clear()

        ' REFRESHING PICTUREBOXES
        First12.Visible = False
        Second12.Visible = False
        Third12.Visible = False
        red.Visible = False
        black.Visible = False
        odd.Visible = False
        even.Visible = False
        oneto18.Visible = False
        nineteento36.Visible = False
        Top2to1.Visible = False
        Middle2to1.Visible = False
        Bottom2to1.Visible = False

        ' The newest spin goes to the top, so History(0) is the latest and History(1) the one
        ' before. The string items are converted to Integer on assignment below, so Number.Text
        ' must hold a whole number.
        History.Items.Insert(0, Number.Text)

        ' On the first spin after start or Reset there is no earlier number, so the previous spin
        ' is taken as 0; for example a first spin of 7 is compared against zero.
        If History.Items.Count < 2 Then
            LastOneNumber = History.Items(0)
            LastTwoNumber = 0
        ElseIf History.Items.Count = 2 Then
            LastOneNumber = History.Items(0)
            LastTwoNumber = History.Items(1)
        ElseIf History.Items.Count > 2 Then
            LastOneNumber = History.Items(0)
            LastTwoNumber = History.Items(1)
        End If


        ' DOZEN
        Select Case LastOneNumber
            ' Dozens: 1 to 12 is First, 13 to 24 Second, 25 to 36 Third, and zero gets its own
            ' Case.
            Case 1 To 12
                LastOneDozen = "First"
            Case 13 To 24
                LastOneDozen = "Second"
            Case 25 To 36
                LastOneDozen = "Third"
            Case 0
                LastOneDozen = 0
        End Select
        Select Case LastTwoNumber
            Case 1 To 12
                LastTwoDozen = "First"
            Case 13 To 24
                LastTwoDozen = "Second"
            Case 25 To 36
                LastTwoDozen = "Third"
            Case 0
                LastTwoDozen = 0
        End Select

        ' LastOneDozen is the newest spin and LastTwoDozen the older one. Two different dozens
        ' suggest the remaining one, e.g. 5 then 20 (First, Second) gives "3rd 12". A repeated
        ' dozen moves one step on with wrap-around: First twice gives 2nd, Second twice 3rd, Third
        ' twice 1st.
        If LastOneDozen = "First" And LastTwoDozen = "Second" Then
            Results.Items.Insert(0, "3rd 12")
        ElseIf LastOneDozen = "First" And LastTwoDozen = "Third" Then
            Results.Items.Insert(0, "2nd 12")
        ElseIf LastOneDozen = "First" And LastTwoDozen = "First" Then
            Results.Items.Insert(0, "2nd 12")
        ElseIf LastOneDozen = "First" And LastTwoDozen = "0" Then
            Results.Items.Insert(0, "3rd 12")
        ElseIf LastOneDozen = "0" And LastTwoDozen = "Second" Then
            Results.Items.Insert(0, "3rd 12")
        ElseIf LastOneDozen = "0" And LastTwoDozen = "Third" Then
            Results.Items.Insert(0, "2nd 12")
        ElseIf LastOneDozen = "0" And LastTwoDozen = "First" Then
            Results.Items.Insert(0, "3rd 12")
        ElseIf LastOneDozen = "0" And LastTwoDozen = "0" Then
            Results.Items.Insert(0, "1st 12")
        ElseIf LastOneDozen = "Second" And LastTwoDozen = "Second" Then
            Results.Items.Insert(0, "3rd 12")
        ElseIf LastOneDozen = "Second" And LastTwoDozen = "Third" Then
            Results.Items.Insert(0, "1st 12")
        ElseIf LastOneDozen = "Second" And LastTwoDozen = "First" Then
            Results.Items.Insert(0, "3rd 12")
        ElseIf LastOneDozen = "Second" And LastTwoDozen = "0" Then
            ' A newest spin in a dozen with zero before it: Second gives 1st, and Third below
            ' gives 2nd.
            Results.Items.Insert(0, "1st 12")
        ElseIf LastOneDozen = "Third" And LastTwoDozen = "Second" Then
            Results.Items.Insert(0, "1st 12")
        ElseIf LastOneDozen = "Third" And LastTwoDozen = "Third" Then
            Results.Items.Insert(0, "1st 12")
        ElseIf LastOneDozen = "Third" And LastTwoDozen = "First" Then
            Results.Items.Insert(0, "2nd 12")
        ElseIf LastOneDozen = "Third" And LastTwoDozen = "0" Then
            Results.Items.Insert(0, "2nd 12")
        End If

        'RED OR BLACK
        Select Case LastOneNumber
            ' This is a fixed lookup of colour and parity per number. Zero gets "0" for both so
            ' the chains below can single it out. A change to a number's colour here must be
            ' mirrored in the LastTwoNumber table, which repeats the same mapping.
            Case 0
                LastOneRED = "0"
                LastOneEVEN = "0"
            Case 1
                LastOneRED = "Red"
                LastOneEVEN = "Odd"
            Case 2
                LastOneRED = "Black"
                LastOneEVEN = "Even"
            Case 3
                LastOneRED = "Red"
                LastOneEVEN = "Odd"
            Case 4
                LastOneEVEN = "Even"
                LastOneRED = "Black"
            Case 5
                LastOneEVEN = "Odd"
                LastOneRED = "Red"
            Case 6
                LastOneEVEN = "Even"
                LastOneRED = "Black"
            Case 7
                LastOneEVEN = "Odd"
                LastOneRED = "Red"
            Case 8
                LastOneEVEN = "Even"
                LastOneRED = "Black"
            Case 9
                LastOneEVEN = "Odd"
                LastOneRED = "Red"
            Case 10
                LastOneEVEN = "Even"
                LastOneRED = "Black"
            Case 11
                LastOneEVEN = "Odd"
                ' 10 and 11 are both Black, and 18 and 19 are both Red, so colour does not
                ' alternate with parity. The colours come only from this table, not from a
                ' formula.
                LastOneRED = "Black"
            Case 12
                LastOneEVEN = "Even"
                LastOneRED = "Red"
            Case 13
                LastOneEVEN = "Odd"
                LastOneRED = "Black"
            Case 14
                LastOneEVEN = "Even"
                LastOneRED = "Red"
            Case 15
                LastOneEVEN = "Odd"
                LastOneRED = "Black"
            Case 16
                LastOneEVEN = "Even"
                LastOneRED = "Red"
            Case 17
                LastOneEVEN = "Odd"
                LastOneRED = "Black"
            Case 18
                LastOneEVEN = "Even"
                LastOneRED = "Red"
            Case 19
                LastOneEVEN = "Odd"
                LastOneRED = "Red"
            Case 20
                LastOneEVEN = "Even"
                LastOneRED = "Black"
            Case 21
                LastOneEVEN = "Odd"
                LastOneRED = "Red"
            Case 22
                LastOneEVEN = "Even"
                LastOneRED = "Black"
            Case 23
                LastOneEVEN = "Odd"
                LastOneRED = "Red"
            Case 24
                LastOneEVEN = "Even"
                LastOneRED = "Black"
            Case 25
                LastOneEVEN = "Odd"
                LastOneRED = "Red"
            Case 26
                LastOneEVEN = "Even"
                LastOneRED = "Black"
            Case 27
                LastOneEVEN = "Odd"
                LastOneRED = "Red"
            Case 28
                LastOneEVEN = "Even"
                LastOneRED = "Black"
            Case 29
                LastOneEVEN = "Odd"
                LastOneRED = "Black"
            Case 30
                LastOneEVEN = "Even"
                LastOneRED = "Red"
            Case 31
                LastOneEVEN = "Odd"
                LastOneRED = "Black"
            Case 32
                LastOneEVEN = "Even"
                LastOneRED = "Red"
            Case 33
                LastOneEVEN = "Odd"
                LastOneRED = "Black"
            Case 34
                LastOneEVEN = "Even"
                LastOneRED = "Red"
            Case 35
                LastOneEVEN = "Odd"
                LastOneRED = "Black"
            Case 36
                LastOneEVEN = "Even"
                LastOneRED = "Red"
        End Select
        ' This mirrors the table above for the older spin. On a first spin it always takes the
        ' zero case, because LastTwoNumber was set to 0.
        Select Case LastTwoNumber
            Case 0
                LastTwoRED = "0"
                LastTwoEVEN = "0"
            Case 1
                LastTwoRED = "Red"
                LastTwoEVEN = "Odd"
            Case 2
                LastTwoRED = "Black"
                LastTwoEVEN = "Even"
            Case 3
                LastTwoRED = "Red"
                LastTwoEVEN = "Odd"
            Case 4
                LastTwoEVEN = "Even"
                LastTwoRED = "Black"
            Case 5
                LastTwoEVEN = "Odd"
                LastTwoRED = "Red"
            Case 6
                LastTwoEVEN = "Even"
                LastTwoRED = "Black"
            Case 7
                LastTwoEVEN = "Odd"
                LastTwoRED = "Red"
            Case 8
                LastTwoEVEN = "Even"
                LastTwoRED = "Black"
            Case 9
                LastTwoEVEN = "Odd"
                LastTwoRED = "Red"
            Case 10
                LastTwoEVEN = "Even"
                LastTwoRED = "Black"
            Case 11
                LastTwoEVEN = "Odd"
                LastTwoRED = "Black"
            Case 12
                LastTwoEVEN = "Even"
                LastTwoRED = "Red"
            Case 13
                LastTwoEVEN = "Odd"
                LastTwoRED = "Black"
            Case 14
                LastTwoEVEN = "Even"
                LastTwoRED = "Red"
            Case 15
                LastTwoEVEN = "Odd"
                LastTwoRED = "Black"
            Case 16
                LastTwoEVEN = "Even"
                LastTwoRED = "Red"
            Case 17
                LastTwoEVEN = "Odd"
                LastTwoRED = "Black"
            Case 18
                LastTwoEVEN = "Even"
                LastTwoRED = "Red"
            Case 19
                LastTwoEVEN = "Odd"
                LastTwoRED = "Red"
            Case 20
                LastTwoEVEN = "Even"
                LastTwoRED = "Black"
            Case 21
                LastTwoEVEN = "Odd"
                LastTwoRED = "Red"
            Case 22
                LastTwoEVEN = "Even"
                LastTwoRED = "Black"
            Case 23
                LastTwoEVEN = "Odd"
                LastTwoRED = "Red"
            Case 24
                LastTwoEVEN = "Even"
                LastTwoRED = "Black"
            Case 25
                LastTwoEVEN = "Odd"
                LastTwoRED = "Red"
            Case 26
                LastTwoEVEN = "Even"
                LastTwoRED = "Black"
            Case 27
                LastTwoEVEN = "Odd"
                LastTwoRED = "Red"
            Case 28
                LastTwoEVEN = "Even"
                LastTwoRED = "Black"
            Case 29
                LastTwoEVEN = "Odd"
                LastTwoRED = "Black"
            Case 30
                LastTwoEVEN = "Even"
                LastTwoRED = "Red"
            Case 31
                LastTwoEVEN = "Odd"
                LastTwoRED = "Black"
            Case 32
                LastTwoEVEN = "Even"
                LastTwoRED = "Red"
            Case 33
                LastTwoEVEN = "Odd"
                LastTwoRED = "Black"
            Case 34
                LastTwoEVEN = "Even"
                LastTwoRED = "Red"
            Case 35
                LastTwoEVEN = "Odd"
                LastTwoRED = "Black"
            Case 36
                LastTwoEVEN = "Even"
                LastTwoRED = "Red"
        End Select


        ' The suggestion is the opposite colour of the newest spin, or of the older spin if the
        ' newest was zero. Example: 14 (Red) after 3 gives Black, and 0 after 2 (Black) gives Red.
        If LastOneRED = "Red" And LastTwoRED = "Red" Then
            Results.Items.Insert(1, "Black")
        ElseIf LastOneRED = "Red" And LastTwoRED = "Black" Then
            Results.Items.Insert(1, "Black")
        ElseIf LastOneRED = "Black" And LastTwoRED = "Red" Then
            Results.Items.Insert(1, "Red")
        ElseIf LastOneRED = "Black" And LastTwoRED = "Black" Then
            Results.Items.Insert(1, "Red")
        ElseIf LastOneRED = "0" And LastTwoRED = "Red" Then
            Results.Items.Insert(1, "Black")
        ElseIf LastOneRED = "0" And LastTwoRED = "Black" Then
            Results.Items.Insert(1, "Red")
        ElseIf LastOneRED = "Red" And LastTwoRED = "0" Then
            Results.Items.Insert(1, "Black")
        ElseIf LastOneRED = "Black" And LastTwoRED = "0" Then
            Results.Items.Insert(1, "Red")
        ElseIf LastOneRED = "0" And LastTwoRED = "0" Then
            ' Both spins zero leave no colour to go against, so Red is the fixed fallback.
            Results.Items.Insert(1, "Red")
        End If

        ' EVEN OR ODD
        If LastOneEVEN = "Odd" And LastTwoEVEN = "Odd" Then
            ' Parity follows the same pattern as colour: the opposite of the newest spin, falling
            ' back to the older spin when the newest is zero, and Odd when both are zero. For
            ' example 8 then 3 gives Odd.
            Results.Items.Insert(2, "Even")
        ElseIf LastOneEVEN = "Odd" And LastTwoEVEN = "Even" Then
            Results.Items.Insert(2, "Even")
        ElseIf LastOneEVEN = "Even" And LastTwoEVEN = "Odd" Then
            Results.Items.Insert(2, "Odd")
        ElseIf LastOneEVEN = "Even" And LastTwoEVEN = "Even" Then
            Results.Items.Insert(2, "Odd")
        ElseIf LastOneEVEN = "0" And LastTwoEVEN = "Odd" Then
            Results.Items.Insert(2, "Even")
        ElseIf LastOneEVEN = "0" And LastTwoEVEN = "Even" Then
            Results.Items.Insert(2, "Odd")
        ElseIf LastOneEVEN = "Odd" And LastTwoEVEN = "0" Then
            Results.Items.Insert(2, "Even")
        ElseIf LastOneEVEN = "Even" And LastTwoEVEN = "0" Then
            Results.Items.Insert(2, "Odd")
        ElseIf LastOneEVEN = "0" And LastTwoEVEN = "0" Then
            Results.Items.Insert(2, "Odd")
        End If

        ' HIGH OR LOW
        Select Case LastOneNumber
            ' Zero is grouped with 1 to 18 here, so zero itself leads to a "19-36" suggestion,
            ' just like 7 does, while 25 leads to "1-18".
            Case 0 To 18
                LastOneHalf = "1-18"
            Case 19 To 36
                LastOneHalf = "19-36"
        End Select
        Select Case LastTwoNumber
            Case 0 To 18
                LastTwoHalf = "1-18"
            Case 19 To 36
                LastTwoHalf = "19-36"
        End Select
        ' All four combinations follow the newest spin alone: 20 then 3 gives "1-18", and 3 then
        ' 20 gives "19-36". The older spin's half never changes the outcome.
        If LastOneHalf = "19-36" And LastTwoHalf = "1-18" Then
            Results.Items.Insert(3, "1-18")
        ElseIf LastOneHalf = "1-18" And LastTwoHalf = "19-36" Then
            Results.Items.Insert(3, "19-36")
        ElseIf LastOneHalf = "1-18" And LastTwoHalf = "1-18" Then
            Results.Items.Insert(3, "19-36")
        ElseIf LastOneHalf = "19-36" And LastTwoHalf = "19-36" Then
            Results.Items.Insert(3, "1-18")
        End If


        ' 2:1
        Select Case LastOneNumber
            ' Columns follow position in the layout. Numbers leaving remainder 1 when divided by 3
            ' (1, 4, ..., 34) are "Bottom", remainder 2 (2, 5, ..., 35) "Middle", and multiples of
            ' 3 "Top".
            Case 1
                LastOneColumn = "Bottom"
            Case 4
                LastOneColumn = "Bottom"
            Case 7
                LastOneColumn = "Bottom"
            Case 10
                LastOneColumn = "Bottom"
            Case 13
                LastOneColumn = "Bottom"
            Case 16
                LastOneColumn = "Bottom"
            Case 19
                LastOneColumn = "Bottom"
            Case 22
                LastOneColumn = "Bottom"
            Case 25
                LastOneColumn = "Bottom"
            Case 28
                LastOneColumn = "Bottom"
            Case 31
                LastOneColumn = "Bottom"
            Case 34
                LastOneColumn = "Bottom"
            Case 2
                LastOneColumn = "Middle"
            Case 5
                LastOneColumn = "Middle"
            Case 8
                LastOneColumn = "Middle"
            Case 11
                LastOneColumn = "Middle"
            Case 14
                LastOneColumn = "Middle"
            Case 17
                LastOneColumn = "Middle"
            Case 20
                LastOneColumn = "Middle"
            Case 23
                LastOneColumn = "Middle"
            Case 26
                LastOneColumn = "Middle"
            Case 29
                LastOneColumn = "Middle"
            Case 32
                LastOneColumn = "Middle"
            Case 35
                LastOneColumn = "Middle"
            Case 3
                LastOneColumn = "Top"
            Case 6
                LastOneColumn = "Top"
            Case 9
                LastOneColumn = "Top"
            Case 12
                LastOneColumn = "Top"
            Case 15
                LastOneColumn = "Top"
            Case 18
                LastOneColumn = "Top"
            Case 21
                LastOneColumn = "Top"
            Case 24
                LastOneColumn = "Top"
            Case 27
                LastOneColumn = "Top"
            Case 30
                LastOneColumn = "Top"
            Case 33
                LastOneColumn = "Top"
            Case 36
                LastOneColumn = "Top"
            ' Zero gets the Integer 0, stored as "0", so it matches the "0" tests in the chain
            ' below.
            Case 0
                LastOneColumn = 0
        End Select
        Select Case LastTwoNumber
            Case 1
                LastTwoColumn = "Bottom"
            Case 4
                LastTwoColumn = "Bottom"
            Case 7
                LastTwoColumn = "Bottom"
            Case 10
                LastTwoColumn = "Bottom"
            Case 13
                LastTwoColumn = "Bottom"
            Case 16
                LastTwoColumn = "Bottom"
            Case 19
                LastTwoColumn = "Bottom"
            Case 22
                LastTwoColumn = "Bottom"
            Case 25
                LastTwoColumn = "Bottom"
            Case 28
                LastTwoColumn = "Bottom"
            Case 31
                LastTwoColumn = "Bottom"
            Case 34
                LastTwoColumn = "Bottom"
            Case 2
                LastTwoColumn = "Middle"
            Case 5
                LastTwoColumn = "Middle"
            Case 8
                LastTwoColumn = "Middle"
            Case 11
                LastTwoColumn = "Middle"
            Case 14
                LastTwoColumn = "Middle"
            Case 17
                LastTwoColumn = "Middle"
            Case 20
                LastTwoColumn = "Middle"
            Case 23
                LastTwoColumn = "Middle"
            Case 26
                LastTwoColumn = "Middle"
            Case 29
                LastTwoColumn = "Middle"
            Case 32
                LastTwoColumn = "Middle"
            Case 35
                LastTwoColumn = "Middle"
            Case 3
                LastTwoColumn = "Top"
            Case 6
                LastTwoColumn = "Top"
            Case 9
                LastTwoColumn = "Top"
            Case 12
                LastTwoColumn = "Top"
            Case 15
                LastTwoColumn = "Top"
            Case 18
                LastTwoColumn = "Top"
            Case 21
                LastTwoColumn = "Top"
            Case 24
                LastTwoColumn = "Top"
            Case 27
                LastTwoColumn = "Top"
            Case 30
                LastTwoColumn = "Top"
            Case 33
                LastTwoColumn = "Top"
            Case 36
                LastTwoColumn = "Top"
            Case 0
                LastTwoColumn = 0
        End Select
        ' Two different columns suggest the third, e.g. 1 then 2 (Bottom, Middle) gives "Top 2 to
        ' 1". A repeated column moves on: Bottom twice gives Middle, Middle twice Top, Top twice
        ' Bottom.
        If LastOneColumn = "Bottom" And LastTwoColumn = "Middle" Then
            Results.Items.Insert(4, "Top 2 to 1")
        ElseIf LastOneColumn = "Bottom" And LastTwoColumn = "Top" Then
            Results.Items.Insert(4, "Middle 2 to 1")
        ElseIf LastOneColumn = "Bottom" And LastTwoColumn = "Bottom" Then
            Results.Items.Insert(4, "Middle 2 to 1")
        ElseIf LastOneColumn = "Bottom" And LastTwoColumn = "0" Then
            Results.Items.Insert(4, "Top 2 to 1")

        ElseIf LastOneColumn = "0" And LastTwoColumn = "Middle" Then
            Results.Items.Insert(4, "Top 2 to 1")
        ElseIf LastOneColumn = "0" And LastTwoColumn = "Top" Then
            Results.Items.Insert(4, "Middle 2 to 1")
        ElseIf LastOneColumn = "0" And LastTwoColumn = "Bottom" Then
            Results.Items.Insert(4, "Top 2 to 1")
        ElseIf LastOneColumn = "0" And LastTwoColumn = "0" Then
            Results.Items.Insert(4, "Bottom 2 to 1")


        ElseIf LastOneColumn = "Middle" And LastTwoColumn = "Middle" Then
            ' The newest spin is in the middle column: Middle then Top gives Bottom, Middle then
            ' Bottom gives Top, and Middle with zero gives Bottom.
            Results.Items.Insert(4, "Top 2 to 1")
        ElseIf LastOneColumn = "Middle" And LastTwoColumn = "Top" Then
            Results.Items.Insert(4, "Bottom 2 to 1")
        ElseIf LastOneColumn = "Middle" And LastTwoColumn = "Bottom" Then
            Results.Items.Insert(4, "Top 2 to 1")
        ElseIf LastOneColumn = "Middle" And LastTwoColumn = "0" Then
            Results.Items.Insert(4, "Bottom 2 to 1")

        ElseIf LastOneColumn = "Top" And LastTwoColumn = "Middle" Then
            Results.Items.Insert(4, "Bottom 2 to 1")
        ElseIf LastOneColumn = "Top" And LastTwoColumn = "Top" Then
            Results.Items.Insert(4, "Bottom 2 to 1")
        ElseIf LastOneColumn = "Top" And LastTwoColumn = "Bottom" Then
            Results.Items.Insert(4, "Middle 2 to 1")
        ElseIf LastOneColumn = "Top" And LastTwoColumn = "0" Then
            Results.Items.Insert(4, "Middle 2 to 1")


        End If

        ' MAKE ONE PICTUREBOX VISIBLE
        If Results.Items.Item(0) = "1st 12" Then
            ' Rows of Results are read by position, so these checks depend on the insert order
            ' above. Every indicator was hidden at the start, so only the one named in each row
            ' ends up visible.
            First12.Visible = True
        ElseIf Results.Items.Item(0) = "2nd 12" Then
            Second12.Visible = True
        ElseIf Results.Items.Item(0) = "3rd 12" Then
            Third12.Visible = True
        End If
        ' Row 1 holds Red or Black from the colour step.
        If Results.Items.Item(1) = "Red" Then
            red.Visible = True
        ElseIf Results.Items.Item(1) = "Black" Then
            black.Visible = True
        End If
        ' Row 2 holds Odd or Even from the parity step.
        If Results.Items.Item(2) = "Odd" Then
            odd.Visible = True
        ElseIf Results.Items.Item(2) = "Even" Then
            even.Visible = True
        End If
        ' Row 3 holds the half, with the same "1-18" and "19-36" text as the half step.
        If Results.Items.Item(3) = "1-18" Then
            oneto18.Visible = True
        ElseIf Results.Items.Item(3) = "19-36" Then
            nineteento36.Visible = True
        End If

        ' Row 4 holds the column suggestion. Its text, such as "Middle 2 to 1", must match the
        ' strings written in the column step exactly.
        If Results.Items.Item(4) = "Top 2 to 1" Then
            Top2to1.Visible = True
        ElseIf Results.Items.Item(4) = "Middle 2 to 1" Then
            Middle2to1.Visible = True
        ElseIf Results.Items.Item(4) = "Bottom 2 to 1" Then
            Bottom2to1.Visible = True
        End If
    End Sub
#End Region
#Region "SUB's"
    Private Sub History1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub History2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub History3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub History4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub History5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub History6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Number_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Results_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Results.SelectedIndexChanged

    End Sub
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub
    Private Sub History_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles History.SelectedIndexChanged

    End Sub
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Choosing the double-zero layout shows the extra 00 button and a hint. Because No00
        ' writes "0", a double zero is calculated exactly like a single zero.
        Label10.Text = "For the double or single zero, select '0'"
        Panel5.BackgroundImage = My.Resources.American
        No00.Visible = True
    End Sub
    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Switching back to the single-zero layout hides No00 and clears the hint.
        Label10.Text = ""
        Panel5.BackgroundImage = My.Resources.Euro
        No00.Visible = False
    End Sub
    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub
    Private Sub Number_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Number.SelectedIndexChanged

    End Sub

    Private Sub Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset.Click
        ' Returns Number to its first entry and empties History, so the next calculation is
        ' treated as a first spin and compared with zero.
        Number.SelectedIndex = 0
        Results.Items.Clear()
        History.Items.Clear()
        ' REFRESHING PICTUREBOXES
        First12.Visible = False
        ' Hiding every indicator leaves the form in the same state Calculate starts from.
        Second12.Visible = False
        Third12.Visible = False
        red.Visible = False
        black.Visible = False
        odd.Visible = False
        even.Visible = False
        oneto18.Visible = False
        nineteento36.Visible = False
        Top2to1.Visible = False
        Middle2to1.Visible = False
        Bottom2to1.Visible = False
    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    ''' <summary>
    ''' Opens the thirty2Red partner page through the shell in the default browser, and Label5 then
    ''' shows the message.
    ''' </summary>
    Private Sub thirty2Red_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles thirty2Red.Click
        System.Diagnostics.Process.Start("http://clkuk.tradedoubler.com/click?p(3686)a(AFFILIATE_ID)g(230536)")
        ' If the shell cannot open the address, Process.Start throws and this message is not set.
        Label5.Text = "Now you can start winning!"

    End Sub

    Private Sub Virgin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Virgin.Click
        ' Follows the same pattern as thirty2Red_Click: it hands an address to the shell, which
        ' opens it in the default browser, then sets the same Label5 message.
        System.Diagnostics.Process.Start("http://clkuk.tradedoubler.com/click?p(19030)a(AFFILIATE_ID)g(386408)")
        Label5.Text = "Now you can start winning!"
    End Sub

    Private Sub Gala_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gala.Click
        ' Has the same shape as the two handlers above, with a different address.
        System.Diagnostics.Process.Start("http://www.awin1.com/awclick.php?mid=1681&id=AFFILIATE_ID")
        Label5.Text = "Now you can start winning!"
    End Sub

    Private Sub No0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No0.CheckedChanged
        ' CheckedChanged fires both when a button becomes checked and when it loses the check as
        ' another one in its group is selected. Testing Checked keeps the button being cleared
        ' from overwriting Number, and every numbered handler below follows this pattern with its
        ' own number.
        If No0.Checked = True Then
            Number.Text = "0"
        End If
    End Sub

    Private Sub No00_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No00.CheckedChanged
        ' Writes "0" just like No0, so 0 and 00 cannot be told apart in History or in the
        ' calculation.
        If No00.Checked = True Then
            Number.Text = "0"
        End If
    End Sub

    Private Sub No1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No1.CheckedChanged
        ' Selecting a number only fills Number; History, Results and the indicators change only
        ' when Calculate is clicked.
        If No1.Checked = True Then
            Number.Text = "1"
        End If
    End Sub

    Private Sub No2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No2.CheckedChanged
        If No2.Checked = True Then
            Number.Text = "2"
        End If
    End Sub

    Private Sub No3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No3.CheckedChanged
        If No3.Checked = True Then
            Number.Text = "3"
        End If
    End Sub

    Private Sub No4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No4.CheckedChanged
        If No4.Checked = True Then
            Number.Text = "4"
        End If
    End Sub

    Private Sub No5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No5.CheckedChanged
        If No5.Checked = True Then
            Number.Text = "5"
        End If
    End Sub

    Private Sub No6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No6.CheckedChanged
        If No6.Checked = True Then
            Number.Text = "6"
        End If
    End Sub

    Private Sub No7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No7.CheckedChanged
        If No7.Checked = True Then
            Number.Text = "7"
        End If
    End Sub

    Private Sub No8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No8.CheckedChanged
        If No8.Checked = True Then
            Number.Text = "8"
        End If
    End Sub

    Private Sub No9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No9.CheckedChanged
        If No9.Checked = True Then
            Number.Text = "9"
        End If
    End Sub

    Private Sub No10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No10.CheckedChanged
        If No10.Checked = True Then
            Number.Text = "10"
        End If
    End Sub

    Private Sub No11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No11.CheckedChanged
        If No11.Checked = True Then
            Number.Text = "11"
        End If
    End Sub

    Private Sub No12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No12.CheckedChanged
        If No12.Checked = True Then
            Number.Text = "12"
        End If
    End Sub

    Private Sub No13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No13.CheckedChanged
        If No13.Checked = True Then
            Number.Text = "13"
        End If
    End Sub

    Private Sub No14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No14.CheckedChanged
        If No14.Checked = True Then
            Number.Text = "14"
        End If
    End Sub

    Private Sub No15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No15.CheckedChanged
        If No15.Checked = True Then
            Number.Text = "15"
        End If
    End Sub

    Private Sub No16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No16.CheckedChanged
        If No16.Checked = True Then
            Number.Text = "16"
        End If
    End Sub

    Private Sub No17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No17.CheckedChanged
        If No17.Checked = True Then
            Number.Text = "17"
        End If
    End Sub

    Private Sub No18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No18.CheckedChanged
        If No18.Checked = True Then
            Number.Text = "18"
        End If
    End Sub

    Private Sub No19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No19.CheckedChanged
        If No19.Checked = True Then
            Number.Text = "19"
        End If
    End Sub

    ''' <summary>
    ''' Handlers are bound by their Handles clause, not by position, so No22 appearing before No20
    ''' and No21 changes nothing.
    ''' </summary>
    Private Sub No22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No22.CheckedChanged
        If No22.Checked = True Then
            Number.Text = "22"
        End If
    End Sub

    Private Sub Panel5_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel5.Paint

    End Sub


    Private Sub No20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No20.CheckedChanged
        If No20.Checked = True Then
            Number.Text = "20"
        End If
    End Sub

    Private Sub No21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No21.CheckedChanged
        If No21.Checked = True Then
            Number.Text = "21"
        End If
    End Sub

    Private Sub No23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No23.CheckedChanged
        If No23.Checked = True Then
            Number.Text = "23"
        End If
    End Sub

    Private Sub No24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No24.CheckedChanged
        If No24.Checked = True Then
            Number.Text = "24"
        End If
    End Sub

    Private Sub No25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No25.CheckedChanged
        If No25.Checked = True Then
            Number.Text = "25"
        End If
    End Sub

    Private Sub No26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No26.CheckedChanged
        If No26.Checked = True Then
            Number.Text = "26"
        End If
    End Sub

    Private Sub No27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No27.CheckedChanged
        If No27.Checked = True Then
            Number.Text = "27"
        End If
    End Sub

    Private Sub No28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No28.CheckedChanged
        If No28.Checked = True Then
            Number.Text = "28"
        End If
    End Sub

    Private Sub No29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No29.CheckedChanged
        If No29.Checked = True Then
            Number.Text = "29"
        End If
    End Sub

    Private Sub No30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No30.CheckedChanged
        If No30.Checked = True Then
            Number.Text = "30"
        End If
    End Sub

    Private Sub No31_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No31.CheckedChanged
        If No31.Checked = True Then
            Number.Text = "31"
        End If
    End Sub

    Private Sub No32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No32.CheckedChanged
        If No32.Checked = True Then
            Number.Text = "32"
        End If
    End Sub

    Private Sub No33_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No33.CheckedChanged
        If No33.Checked = True Then
            Number.Text = "33"
        End If
    End Sub

    Private Sub No34_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No34.CheckedChanged
        If No34.Checked = True Then
            Number.Text = "34"
        End If
    End Sub

    Private Sub No35_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No35.CheckedChanged
        If No35.Checked = True Then
            Number.Text = "35"
        End If
    End Sub

    Private Sub No36_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No36.CheckedChanged
        If No36.Checked = True Then
            Number.Text = "36"
        End If
    End Sub
#End Region

    Private Sub Bottom2to1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bottom2to1.Click

    End Sub

    Private Sub Top2to1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Top2to1.Click

    End Sub
End Class
