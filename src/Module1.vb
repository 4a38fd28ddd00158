Module Module1
    ' The transaction under way: "withdraw", "inquiry" or "pinchange".
    Public act As String
    ' The PIN that the user typed, and the account's PIN.
    Public enteredPin As String
    Public pcode As String = "1234"
    ' A new PIN and its confirmation.
    Public pcode1 As String
    Public pcode2 As String
    ' The balance, and the amount asked for.
    Public cash As Double = 10000
    Public wcash As Double
End Module
