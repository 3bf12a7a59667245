Imports System.IO
Imports System.Reflection
Imports System.Security
Public Class PhoneBook
    'The Read and/or Write commands are MANDATORY for any external phone book 
    'plugin that seeks to do phone book operations from the engine.  This is
    'a basic VB file that PASSES the actual PHONE BOOK data.  It calls 
    'modules in this project to do the work.
    Public Function Read(ByRef PassedArray(,) As Object, ByRef PassedCommP2KPtr As Object, Optional ByVal PhoneorSIM As String = "PHONE") As Integer


        'PASS: none  'PhoneorSIM is an optional parameter that you can pass to force this to be written to the PHONE or SIM cards.
        'RETURN: A two dimensional array that contains the following information (5 rows x total number of names in phone
        'PassedArray(0, X)  INDEX - 1-100, now this will be whatever the tree node index
        'PassedArray(1, Y)  STORAGE MEDIA - SIM or PHONE    THIS WILL BE DEFINED BY THE DRAG/DROP OPERATION ALONG
        '                                                   WITH THE ACTUAL INDEX.
        'PassedArray(2, Y)  NAME 
        'PassedArray(3, Y)  NUMBER
        'PassedArray(4, Y)  CATEGORY

        'DEFINE: X        INDEX 1 through 100 for phone and index of sim phonebook memory location for SIM
        '        Y        Running total of how many package values are passed.

        'INDEX bounds on phone are 1 to 1000.  Indexes 901 to 1000 are always string E and the 2nd package is never used.  
        'SUCH entries, if 901-1000 should be ignored.  Of note, Motorola phones from Nextel have 
        'a capacity of 1000 entries in the 
        'phone, but Verizon V90 has 10 entries.

        Try
            'Initialize for export
            WriteToWindow = False

            'Allow modules to use the commp2k pointer
            CommP2KPtr = PassedCommP2KPtr

            ' Kept in shared state like the pointer above, and set before the read starts.
            ' Defaults to "PHONE".
            PhoneSim = PhoneorSIM

            Dim ReturnCount As Integer = 0
            ' The count returned is whatever ReturnCount holds after this call, 0 if it is left
            ' unchanged.
            Call ReadPhoneBook(ReturnCount)

            ' If PhoneBookArray is Nothing here, UBound throws and the catch below handles it.
            ReDim PassedArray(4, UBound(PhoneBookArray, 2))

            ' Arrays are reference types, so the caller now holds PhoneBookArray itself, not a
            ' copy.
            PassedArray = PhoneBookArray

            Return ReturnCount

        Catch ex As Exception
            ' After an error the function ends without a Return, so the caller gets 0.
            ErrorHandler(ex, "", Nothing, Nothing)

        Finally

        End Try

    End Function

End Class
