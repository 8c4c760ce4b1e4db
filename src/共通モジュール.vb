''' <summary>
''' Holds state that the whole program shares: send and receive settings, mail index tables and the
''' keybd_event import. exist_delete_in and exist_delete_out check whether a number is listed in a
''' deletion file next to the executable.
''' </summary>
Module 共通モジュール

Public count As Integer
Public Port As Integer
Public UserID As String
Public Pass As String
Public ss_userid As String
Public ss_password As String
Public ss_address As String

Public flg_maildelete As Boolean

Public flg_ssltls_in As Integer


    '送信用
Public Server As String
Public ServerPort As Integer
Public FromAddress As String
Public flg_smtpauth As Boolean
Public flg_smtpauth2 As Integer
Public flg_ssltls As Integer
'受信用

Public in_mail_lastindex As Integer
''' <summary>
''' An upper bound of 1000000 gives 1,000,001 slots, allocated up front.
''' </summary>
Public in_mail_index(1000000) As Integer
Public count_in As Integer

Public out_mail_lastindex As Integer
Public out_mail_index(1000000) As Integer
Public count_out As Integer


    Public Class win32api

        ''' <summary>
        ''' A dwFlags value of 0 presses a key and &amp;H2 releases it. The form's callers pass 0
        ''' for the scan code and extra info.
        ''' </summary>
        Public Declare Sub keybd_event Lib "user32" Alias "keybd_event" (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Integer, ByVal dwExtraInfo As Integer)


    End Class

    Public Function exist_delete_in(ByVal num As Integer) As Boolean

        Dim flg As Boolean = False
        Dim s As String

        '削除テキストファイルに数値があるかどうか
        Dim myDataReader2 As System.IO.TextReader = My.Computer.FileSystem.OpenTextFileReader(Application.StartupPath & "\delete_in", System.Text.Encoding.Default)

        s = myDataReader2.ReadLine

        ' ReadLine returns Nothing at end of file, and VB treats that as equal to "", so a blank
        ' line also ends the scan and any numbers after it are never found.
        Do While (s <> "")
            ' This is an exact text match, so a line reading 05 does not match 5.
            If (s = CStr(num)) Then
                '　すかないと同じメッセージが受信される場合がある

                flg = True
                Exit Do
            End If

            s = myDataReader2.ReadLine
        Loop
        myDataReader2.Close()

        Return flg

    End Function

    Public Function exist_delete_out(ByVal num As Integer) As Boolean

        Dim flg As Boolean = False
        Dim s As String

        '削除テキストファイルに数値があるかどうか
        Dim myDataReader2 As System.IO.TextReader = My.Computer.FileSystem.OpenTextFileReader(Application.StartupPath & "\delete_out", System.Text.Encoding.Default)

        s = myDataReader2.ReadLine

        Do While (s <> "")
            If (s = CStr(num)) Then
                '　すかないと同じメッセージが受信される場合がある

                flg = True
                Exit Do
            End If

            s = myDataReader2.ReadLine
        Loop
        myDataReader2.Close()

        Return flg

    End Function

End Module
