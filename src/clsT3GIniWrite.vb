Imports System.IO

Public Class clsT3GIniWrite

    '''START CONVERT SECTION'''
    Public Shared Function ToBoolean(ByVal value As String) As Boolean
        
    End Function 'ToBoolean

    Public Shared Function ToDecimal(ByVal value As String) As Decimal
        
    End Function 'ToDecimal
    '''END CONVERT SECTION'''
    
	Public Shared Function SearchForSection(ByVal FileName As String, ByVal SearchString As String) As Boolean
		Dim fileContents As String
		'Search if section is already existing in the file
		fileContents = My.Computer.FileSystem.ReadAllText(FileName)
		' InStr gives the 1-based position, or 0 when absent, so any occurrence anywhere in the
		' file counts as found.
		If InStr(fileContents, SearchString) Then
			SearchForSection = True
		Else
		    SearchForSection = False
		End If
		
	End Function
	
	Public Shared Function SearchValue(ByVal File As String, ByVal Value As String) As String
		Dim line As String
		Using myReader As System.IO.StreamReader = New System.IO.StreamReader(File)
		
		While myReader.Peek <> -1 'Reads the Line and searches for "="
			line = myReader.ReadLine
			Dim lineArray() As String = Split(line, "=")
			
			' Key must equal the whole text before the first "="; first matching line wins. For
			' "a=b=c", "b" is returned. A line with no "=" holds no key.
			If lineArray.Length > 1 AndAlso lineArray(0) = Value Then 'if string is found on the left of "=" the Value on the right will be returned
				myReader.Close()
				Return lineArray(1)
			End If
		End While
		myReader.Close()
		End Using
		Return ""
	End Function
End Class
