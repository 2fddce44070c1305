Imports Microsoft.VisualBasic
Imports System
Imports System.Globalization

''' Compares qty between 0 and 100 indicating how similar the letters in the phrase are
''' 100 is exact match
Friend Class LetterPairSimilarity

	''' Compares two phrases
	''' 100 is exact match
    Public Shared Function CompareStrings(ByVal string1 As String, ByVal string2 As String) As Double
        ' Similarity is 2 × shared pairs / total pairs × 100. For example, "MAIN" (MA, AI, IN)
        ' against "MAIN ST" (MA, AI, IN, ST) gives 2 × 3 / 7 × 100 ≈ 85.7.
        Dim intersection As Double = 0
        Dim union As Double
        Dim similarity As Double

        ' A Nothing argument throws NullReferenceException when ToUpper is called.
        string1 = ToUpperAndReplaceWithAbbrev(string1)
        string2 = ToUpperAndReplaceWithAbbrev(string2)

        Dim words1 As List(Of String) = WordLetterPairs(string1)
        Dim words2 As List(Of String) = WordLetterPairs(string2)

        ' The union must be counted here, because the loop below removes items from words2.
        union = words1.Count + words2.Count

        For Each word1 As String In words1

            For Each word2 As String In words2

                If word1.Equals(word2) Then
                    intersection += 1
                    ' Removing from words2 during its own For Each is only valid because Exit For
                    ' follows at once. Continuing the loop would make the enumerator throw
                    ' InvalidOperationException.
                    words2.Remove(word2)
                    Exit For ' breaks out of inner loop to prevent duplicate counting
                End If

            Next

        Next

        ' If neither string yields a pair (for example, empty or single-letter words only), this
        ' computes 0/0 and returns NaN.
        similarity = (2.0 * intersection / union) * 100.0

        Return similarity
    End Function

	''' Does the comparision magic
	''' You shouldn't normally need to call this - use Compare Strings instead
    Private Shared Function WordLetterPairs(ByVal value As String) As List(Of String)

        Dim AllPairs As New List(Of String)
        Dim Words() As String

        ' split string into seperate words
        Words = value.Split(" "c)

        For Each word As String In Words

            ' Consecutive spaces produce empty entries, and this check skips them. Only spaces
            ' split words, so tabs stay inside a word.
            If word.Trim.Length > 0 Then

                Dim WordLetterPair() As String = LetterPairs(word.Trim())

                For Each p As String In WordLetterPair

                    AllPairs.Add(p)

                Next

            End If
        Next

        Return AllPairs
    End Function

	''' Breaks up a single word into letter pairs
    Private Shared Function LetterPairs(ByVal value As String) As String()

        ' A one-letter word gives count 0 and an empty array, so it adds no pairs.
        Dim count As Integer = (value.Length - 1)
        Dim pairs() As String = New String(count - 1) {}

        For i As Integer = 0 To count - 1
            pairs(i) = value.Substring(i, 2)
        Next

        Return pairs
    End Function

	''' Does substring replacements for text and upper letters. Compare works case insensitive and ignores some common abbbreviations
    Friend Shared Function ToUpperAndReplaceWithAbbrev(ByVal str As String) As String

        Dim result As String = str.ToUpper(CultureInfo.InvariantCulture)

        'replace with abbreviations  (or remove unwanted words)
        result = result.Replace("STREET", "ST")
        ' Replace also matches inside longer words, so "ROADSIDE" becomes "RDSIDE" and "DRIVEWAY"
        ' becomes "DRWAY".
        result = result.Replace("ROAD", "RD")
        result = result.Replace("AVENUE", "AVE")
        result = result.Replace("DRIVE", "DR")
        result = result.Replace("CRESCENT", "CRES")
        result = result.Replace("PLACE", "PL")

        Return result
    End Function

    Private Sub New()
    End Sub

End Class
