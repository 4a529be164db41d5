''' <summary>
''' Maps a team abbreviation to an icon file name. It then builds that icon's full path under the
''' img folder beside the running executable. The result is left in the shared logoPath field, which
''' callers read after calling getLogo.
''' </summary>
Module modLogo
    ''' <summary>
    ''' Written only by getLogo, and overwritten on every call.
    ''' </summary>
    Public logoPath As String


    ''' <summary>
    ''' abbTeam must match one of the listed abbreviations exactly.
    ''' </summary>
    Public Function getLogo(ByVal abbTeam As String) As String
        Dim Logo As String
        ' An abbreviation not listed leaves Logo unassigned. The built path then ends in "/img/"
        ' with no file name.
        Select Case abbTeam
            Case Is = "ARI"
                Logo = "PhoenixC.ico"
            Case Is = "ATL"
                Logo = "AtlantaF.ico"
            Case Is = "BAL"
                Logo = "BaltimoreR.ico"
            Case Is = "BUF"
                Logo = "BuffaloB.ico"
            Case Is = "CAR"
                Logo = "CarolinaP.ico"
            Case Is = "CHI"
                Logo = "ChicagoB.ico"
            Case Is = "CIN"
                Logo = "CincinnatiB.ico"
            Case Is = "CLE"
                Logo = "ClevelandB.ico"
            Case Is = "DAL"
                Logo = "DallasC.ico"
            Case Is = "DEN"
                Logo = "DenverB.ico"

            Case Is = "DET"
                Logo = "DetroitL.ico"
            Case Is = "GB"
                Logo = "GreenBayP.ico"
            Case Is = "HOU"
                Logo = "HoustonT.ico"
            Case Is = "IND"
                Logo = "IndianapC.ico"
            Case Is = "JAC"
                Logo = "JacksonvilleJ.ico"
            Case Is = "KC"
                Logo = "KansasC.ico"
            Case Is = "MIA"
                Logo = "MiamiD.ico"
            Case Is = "MIN"
                Logo = "MinnesotaV.ico"
            Case Is = "NE"
                Logo = "NewEngPn.ico"
            Case Is = "NO"
                Logo = "NewOrI.ico"

            Case Is = "NYG"
                Logo = "NewYorkG.ico"
            Case Is = "NYJ"
                Logo = "NewYorkJ.ico"
            Case Is = "OAK"
                Logo = "OaklandR.ico"
            Case Is = "PHI"
                Logo = "PhilladelphE.ico"
            Case Is = "PIT"
                Logo = "PittsburgS.ico"
            Case Is = "SD"
                Logo = "SanDiegoC.ico"
            Case Is = "SF"
                Logo = "SanFran49.ico"
            Case Is = "SEA"
                Logo = "SeattleS2.ico"
            Case Is = "STL"
                Logo = "StLouisR.ico"
            Case Is = "TB"
                Logo = "TampaBayB.ico"
            Case Is = "TEN"
                Logo = "TenT.ico"
            Case Is = "WAS"
                Logo = "WashingtonR.ico"

        End Select
        ' Application.StartupPath is the executable's folder, so the icons must ship in an img
        ' subfolder there, e.g. ".../img/DallasC.ico" for "DAL".
        logoPath = Application.StartupPath & "/img/" & Logo
    End Function

End Module
