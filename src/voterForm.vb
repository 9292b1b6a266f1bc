Public Class voterForm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'On click, it takes the text from my .txt file and overwrites the data in the 
    'midgets labels and forms all of the new data for the user to see.
    'Comments will follow every line for clearification abilities
    Private Sub viewButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles viewButton.Click

        'Declare variables 
        Dim age As Integer
        ' These are locals, so every click starts from zero and rereads the whole file rather than
        ' adding to the last result.
        Dim demCount, repCount, undecCount, indepCount, femCount, maleCount, pre1Count, pre2Count, pre3Count, pre4Count As Integer
        Dim unregFem1Count, unregFem2Count, unregFem3Count, unregFem4Count As Integer
        Dim party, precinct, sex, vote As String
        Dim regCount, unregCount As Integer

        ' Each record is five lines in this fixed order: precinct, sex, age, vote, party. The
        ' reads below must stay in that order. The path is relative, so it resolves against the
        ' process's working directory. A file that ends partway through a record makes
        ' Integer.Parse fail on the missing age line.
        Using voterReader As New System.IO.StreamReader("voter_stream.txt")
        'Create a loop to surf the text file for all of the needed information
        Do While voterReader.Peek <> -1 'Filesize 

            'Start to read line by line for the precinct information
            precinct = voterReader.ReadLine
            'Take the precinct information and begin to count how many are in which precinct
            If precinct = "1" Then
                pre1Count += 1 'Count for precinct 1
            ElseIf precinct = "2" Then
                pre2Count += 1 'Count for precinct 2
            ElseIf precinct = "3" Then
                pre3Count += 1 'Count for precinct 3
            ElseIf precinct = "4" Then
                pre4Count += 1 'Count for precinct 4
            End If

            'Start to read in line by line for the sex information
            sex = voterReader.ReadLine
            'Take the sex information and begin to count how many M or F 
            If sex = "M" Then
                maleCount += 1 'Count for males
            ElseIf sex = "F" Then
                femCount += 1 'Count for females
            End If

            'Start reading in line by line for the age information
            age = Integer.Parse(voterReader.ReadLine)

            'Start to read in line by line for the vote information (Y/N)
            vote = voterReader.ReadLine
            ' Every record lands in exactly one of regCount or unregCount, so the two always sum
            ' to the number of records read.
            If vote = "Y" Then 'If the vote is a Y then increment the regCount
                regCount += 1
            Else 'Else increment the unregCount
                unregCount += 1
            End If

            'Start to read in Line by line for the party information
            party = voterReader.ReadLine()
            'Take the party information and begin to count how many are of which party
            If party = "D" Then
                demCount += 1 ' Count for Dems
            ElseIf party = "R" Then
                repCount += 1 'Count for Reps
            ElseIf party = "U" Then
                undecCount += 1 'Count for Undec 'hee, hee I said undec
            ElseIf party = "I" Then
                indepCount += 1 'Count for Indpendents (OMG Hangovers)
            End If

            'Start an IF THEN statement to determine what data is needed to be displayed
            'If the analysis fits my program and the requirements then let it through to 
            'The midget labels to be outputed by the computer for user veiw.
            If vote = "N" And sex = "F" And age < 30 Then
                ' Only an exact "N" qualifies here, while any vote other than "Y" counts as
                ' unregistered above, so a lowercase or blank vote raises unregCount but none of
                ' these tallies. Age under 30 means 29 and below.
                If precinct = "1" Then unregFem1Count += 1
                If precinct = "2" Then unregFem2Count += 1
                If precinct = "3" Then unregFem3Count += 1
                If precinct = "4" Then unregFem4Count += 1
            End If 'End the age requirement check
        Loop 'Loop through the .txt until it reaches end of file

        'Output all of the results to the midget labels with easing read codes

        demcountLabel.Text = demCount.ToString() 'Places result from demCount into the demcountLabel
        repcountLabel.Text = repCount.ToString() 'Places result from repCount into the repcountLabel
        undecLabel.Text = undecCount.ToString() 'Places result from undecCount into the undecLabel
        indepLabel.Text = indepCount.ToString() 'Places result from IndepCount into the indepLabel
        femLabel.Text = femCount.ToString() 'Places result from femCount into the femLabel
        maleLabel.Text = maleCount.ToString() 'Places result from maleCount into the maleLabel
        pre1Label.Text = pre1Count.ToString() 'Places result from pre1Count into the pre1LAbel
        pre2Label.Text = pre2Count.ToString() 'Places result from pre2Count into the pre2LAbel
        pre3Label.Text = pre3Count.ToString() 'Places result from pre3Count into the pre3LAbel
        pre4Label.Text = pre4Count.ToString() 'Places result from pre4Count into the pre4LAbel
        regLabel.Text = regCount.ToString() 'Places result from regCount into the regLabel
        unregLabel.Text = unregCount.ToString() 'Places result from unregCount into the unregLabel

        ' The precinctN labels show only the under-thirty figure. The full precinct totals go to
        ' the preN labels.
        precinct1Label.Text = unregFem1Count.ToString() 'Places the unregistered females under 30 in precinct 1 into the Precinct1Label
        precinct2Label.Text = unregFem2Count.ToString() 'Places the unregistered females under 30 in precinct 2 into the Precinct2Label
        precinct3Label.Text = unregFem3Count.ToString() 'Places the unregistered females under 30 in precinct 3 into the Precinct3Label
        precinct4Label.Text = unregFem4Count.ToString() 'Places the unregistered females under 30 in precinct 4 into the Precinct4Label

        'Close the source text file, even when a read fails, and end the sub
        End Using

    End Sub

    Private Sub exitMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitMenuItem.Click
        'This sub closes the form and ends the program. FORM PROCESS ONLY!
        Me.Close() 'Turns the form off and ends the program
    End Sub

End Class
