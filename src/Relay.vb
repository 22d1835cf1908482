''' <summary>
''' The question on screen, written by every RePrompt function and read by the answer buttons,
''' Skip and New: the five table indices behind Label1 to Label5, the slot (0 to 4) whose word is
''' in Label6, and the code of the list the question came from.
''' </summary>
Public Structure Relay
    Public Answer1 As Integer
    Public Answer2 As Integer
    Public Answer3 As Integer
    Public Answer4 As Integer
    Public Answer5 As Integer
    Public Language As Integer
    Public Result As Integer
End Structure
