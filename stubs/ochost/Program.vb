' Stand-in for the Operation Center main program (not part of this repo, not rebuilt): it only
' writes or deletes one of the settings that the main program keeps under "Operation Center
' Platform", so the suite's programs can be started as the main program would start them.
'   ochost.exe Section Key Value   saves the setting
'   ochost.exe Section Key         deletes it
Module Program

    Function Main(args As String()) As Integer
        If args.Length = 3 Then
            SaveSetting("Operation Center Platform", args(0), args(1), args(2))
        ElseIf args.Length = 2 Then
            On Error Resume Next
            DeleteSetting("Operation Center Platform", args(0), args(1))
        Else
            Console.Error.WriteLine("ochost.exe Section Key [Value]")
            Return 2
        End If
        Return 0
    End Function

End Module
