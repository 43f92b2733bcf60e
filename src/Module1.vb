''' <summary>
''' Declares only public module-level variables and no methods, so any code in the project can read
''' and write them as shared state; only iSecond gets an explicit starting value, so other fields
''' begin as Nothing or zero.
''' </summary>
Module Module1
    ''' <summary>
    ''' Visual Basic upper bounds are inclusive, so this holds 23 strings, indexes 0 through 22.
    ''' </summary>
    Public BasicD(22) As String
    Public YourName As String
    Public RealAge As Short
    Public RawAge As String
    Public OutputS As String
    Public ResponseNumber As Short
    Public PersistCode As Short
    Public Persist As String
    Public SkipNumber As Short
    Public Contact1Count As Integer
    Public Contact2Count As Integer
    Public Content1Count As Integer
    Public Content2Count As Integer
    Public ReduceQuestCount As Integer
    ''' <summary>
    ''' This is three rows by 101 columns; no code here ties ContactString1Count to its contents.
    ''' </summary>
    Public ContactString1(2, 100) As String
    Public ContactString1Count As Integer
    Public ContactString2(2, 100) As String
    Public ContactString2Count As Integer
    Public ReduceString(2, 100) As String
    Public ReduceStringCount As Integer
    Public Contact1(100) As String
    Public Content1(100) As String
    Public Contact2(100) As String
    Public Content2(100) As String
    Public StringOne As String
    Public StringTwo As String
    Public BoxType As Short
    Public MyFlag As String
    Public MyPointer As Short
    Public DataRange(1, 1) As Integer
    Public RCounter As Short
    Public ReduceQuest(100) As String
    Public AgainFlag As Short
    Public InputS As String
    Public iSecond As Double = 0.0
    Public PauseTime As Integer
    Public MyTimer As Integer

End Module
