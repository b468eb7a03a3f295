Public Class frmMain
    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click

        Dim sWord As String = txtWord.Text
        Dim sFirstCharacter As String = ""
        Dim iRCount As Integer
        Dim iNCount As Integer
        ' isValid takes sWord ByRef and leaves it trimmed and upper-cased, so lowercase r and n
        ' are counted too.
        If isValid(sWord) Then
            If hasBothRandN(sWord, sFirstCharacter, iRCount, iNCount) Then
                MessageBox.Show("Between R and N, " & sFirstCharacter & " came first!", "Result!")
                MessageBox.Show("There were " & iNCount & " Ns and " & iRCount & " Rs", "Counts!")
            Else
                MessageBox.Show("The word you entered did not have both an R and an N in it!", "Invalid Input!")
            End If
        Else
            MessageBox.Show("You did not enter anything into the text box!", "Invalid Input!")
        End If


    End Sub


    ' Checks to make sure that there is something in the input textbox 
    ' (otherwise, no reason to check for an R or N in the input!)
    Public Function isValid(ByRef inWord As String) As Boolean
        inWord = inWord.Trim().ToUpper()
        If inWord.Length > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ' Checks word is valid (has both R and N in it)
    ' and sets the inFirstCharacter variable to the first
    ' appearance of an R or N in the string (depending on which comes first!
    ' if in array, then continue to check for last character...then we have the right character!
    ' the inFirstCharacter variable tells you which character was first in the array!
    Public Function hasBothRandN(ByVal inWord As String, ByRef inFirstCharacter As String, ByRef rCount As Integer, ByRef nCount As Integer) As Boolean
        Dim isRIn As Boolean = False
        Dim isNIn As Boolean = False
        Dim cLetters() As Char
        cLetters = inWord.ToCharArray
        rCount = 0
        nCount = 0
        ' Reversed so the last R or N seen is the earliest one in the typed text, which leaves it
        ' in inFirstCharacter. For "NOR" the loop reads R, O, N and ends on N.
        Array.Reverse(cLetters)
        For Each c In cLetters
            ' Matches only capital letters, so it relies on isValid upper-casing the word first.
            If c = "R" Then
                isRIn = True
                inFirstCharacter = "R"
                rCount += 1

            ElseIf c = "N" Then
                isNIn = True
                inFirstCharacter = "N"
                nCount += 1
            End If
        Next
        If isRIn And isNIn Then
            Return True
        Else
            Return False
        End If
    End Function


End Class
