''' <summary>
''' Turns plain digit strings into display text: a dollar amount with comma grouping, or a percent
''' or average. Results go into the public fields below instead of being returned, so callers read a
''' field after the matching call.
''' </summary>
Module modFormatSal
    Public fCost As String
    Public fQBPerc As String
    Public f_WR_RB_TE_Avg As String

    ''' <summary>
    ''' length should equal Len(cost); only 6, 7 or 8 digits are handled, and any other length
    ''' leaves fCost holding its previous value.
    ''' </summary>
    Public Sub formatSal(ByVal length As Integer, ByVal cost As String)
        'format dollar 

        Select Case length
            ' "12345678" becomes "$12,345,678"; the seven-digit case gives "$1,234,567" from
            ' "1234567".
            Case Is = 8
                Dim fSal1 As String = Mid(cost, 1, 2)
                Dim fSal2 As String = Mid(cost, 3, 3)
                Dim fSal3 As String = Mid(cost, 6, 3)
                fCost = "$" & fSal1 & "," & fSal2 & "," & fSal3

            Case Is = 7
                Dim fSal1 As String = Mid(cost, 1, 1)
                Dim fSal2 As String = Mid(cost, 2, 3)
                Dim fSal3 As String = Mid(cost, 5, 3)
                fCost = "$" & fSal1 & "," & fSal2 & "," & fSal3

            Case Is = 6
                Dim fSal1 As String = Mid(cost, 1, 3)
                Dim fSal2 As String = Mid(cost, 4, 3)
                fCost = "$" & fSal1 & "," & fSal2
        End Select

    End Sub
    Public Sub formatAvg_Perc(ByVal position As String, ByVal avgPerc As String)
        Select Case position
            Case Is = "QB"
                ' For a fraction such as "0.6512", characters 3 and 4 give "65%". Other positions
                ' keep the first four characters, so "12.345" gives "12.3".
                avgPerc = Mid(avgPerc, 3, 2)
                fQBPerc = avgPerc & "%"
            Case Else
                avgPerc = Mid(avgPerc, 1, 4)
                f_WR_RB_TE_Avg = avgPerc
        End Select
    End Sub

End Module
