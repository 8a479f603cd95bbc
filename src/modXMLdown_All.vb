''' <summary>
''' Both functions work on the shared reader, so xmlRdr must already point at an open XmlReader
''' before either is called, and each call moves its position for the next one.
''' </summary>
Module modXMLdown_All
    Public xmlRdr As System.Xml.XmlReader = Nothing
    Public xmlSet As New System.Xml.XmlReaderSettings

    ''' <summary>
    ''' Returns True with the element's text in stElement_VALUE, or False with an empty string when
    ''' no such element is found anywhere ahead of the current position.
    ''' </summary>
    Public Function FceNextElementOK(ByVal stElement_IDENT As String, _
                                     ByRef stElement_VALUE As String) As Boolean

        FceNextElementOK = True

        With xmlRdr
            ' Checking the current node first lets a caller read an element the reader already
            ' sits on; ReadToFollowing alone would search only forward and skip it.
            If .Name = stElement_IDENT Then
                ' ReadElementContentAsString leaves the reader after the element's end tag, so
                ' repeated calls walk through successive elements in document order.
                stElement_VALUE = .ReadElementContentAsString
            ' ReadToFollowing skips any nodes in between, at any depth; if the name is not found,
            ' it returns False and the reader is left at end of file, so later searches also fail.
            ElseIf .ReadToFollowing(stElement_IDENT) Then
                stElement_VALUE = .ReadElementContentAsString
            Else
                stElement_VALUE = ""
                FceNextElementOK = False
            End If
        End With
    End Function

    ''' <summary>
    ''' Returns the named attribute's value on the current element, or an empty string when it is
    ''' absent; pass boATTRexists to tell a missing attribute from an empty one, since both return
    ''' "".
    ''' </summary>
    Public Function FceDejAttrValue(ByVal stATTRname As String, _
                                    Optional ByRef boATTRexists As Boolean = True) As String
        Dim boOK As Boolean

        With xmlRdr
            ' On success MoveToAttribute leaves the reader on the attribute node rather than its
            ' element; on failure the position is unchanged.
            boOK = .MoveToAttribute(stATTRname)
            If boOK Then
                boATTRexists = True
                Return .Value
            Else
                boATTRexists = False
                Return ""
            End If
        End With
    End Function

    ''' <summary>
    ''' Each case string holds a four-character code followed by the display name; the function
    ''' returns the code and passes the name back through stNAZ_UPL.
    ''' </summary>
    Public Function FceBookIDtoBOOK4(ByVal shBook_ID As Short, _
                                     ByRef stNAZ_UPL As String) As String

        Dim stBUFF As String

        ' Example: 54 gives "B365Bet365", so the result is "B365" and stNAZ_UPL is "Bet365".
        Select Case shBook_ID
            Case 182
                stBUFF = "12Be12Bet"
            Case 161
                stBUFF = "188B188Bet"
            Case 216
                stBUFF = "DAFADafabet"
            Case 179
                stBUFF = "SBOBSBOBet"
            Case 107
                stBUFF = "10Be10Bet"
            Case 169
                stBUFF = "88Sp888Sport"
            Case 25
                stBUFF = "BWINBWIN"
            Case 116
                stBUFF = "BetFBetFred"
            Case 113
                stBUFF = "BeInBetInternet"
            Case 159
                stBUFF = "BeAHBetAtHome"
            Case 54
                stBUFF = "B365Bet365"
            Case 186
                stBUFF = "BeCLBetClick"
            ' Several IDs map to one bookmaker, so they all return the same code and name.
            Case 67, 201, 202, 203, 204
                stBUFF = "BEDABetdaq"
            Case 123, 21, 58, 124
                stBUFF = "BeFaBetFair"
            Case 219
                stBUFF = "BRKIBetRedKings"
            Case 51
                stBUFF = "VICTBetVictor"
            Case 125
                stBUFF = "BeSaBetSafe"
            Case 129
                stBUFF = "BETSBetsson"
            Case 29
                stBUFF = "BLSQBlueSquareBet"
            Case 156
                stBUFF = "BOSPBoylesports"
            Case 17
                stBUFF = "CaBeCanBet"
            Case 5
                stBUFF = "CORACoral Bookmakers"
            Case 218
                stBUFF = "DOXXDoxxbet"
            Case 44
                stBUFF = "EXPEExpekt Betting"
            Case 199
                stBUFF = "GOALGoalwin"
            Case 134
                stBUFF = "INWEInterwetten"
            Case 3
                stBUFF = "LADBLadbrokes"
            Case 192
                stBUFF = "MYBEMyBet"
            Case 173
                stBUFF = "NOBENordicBet"
            Case 184
                stBUFF = "NOXWNoxwin"
            Case 189
                stBUFF = "PAFFPAF"
            Case 52
                stBUFF = "PADDPaddy Power"
            Case 143
                stBUFF = "PARTPartyBets"
            Case 213
                stBUFF = "RedBRedBet"
            Case 43
                stBUFF = "SkBESkyBet"
            Case 18
                stBUFF = "SPBESportingbet"
            Case 86
                stBUFF = "STJAStanJames"
            Case 190
                stBUFF = "TIPITipico"
            Case 82
                stBUFF = "UNIBUniBet"
            Case 50
                stBUFF = "WiHiWilliam Hill"
            Case 205
                stBUFF = "YoWiYouWin"
            Case 85
                stBUFF = "BeCHBet Choice"
            Case 171
                stBUFF = "BeEZBetEzy"
            Case 36
                stBUFF = "BESTBetStar"
            Case 38
                stBUFF = "CeRaCentre Racing"
            Case 24
                stBUFF = "CeBeCentreBet"
            Case 111
                stBUFF = "CrBeCricket Bet"
            Case 10
                stBUFF = "DAVIDavidson"
            Case 12
                stBUFF = "FLEMFlem Sportsbet"
            Case 157
                stBUFF = "IAS_IAS Super Price"
            Case 22
                stBUFF = "IASBIASBet"
            Case 11
                stBUFF = "LUXBLuxBet"
            Case 200
                stBUFF = "RaFPRaceTAB Fixed Price"
            Case 210
                stBUFF = "ReSPReadBet Super Price"
            Case 19
                stBUFF = "SsBESportsBet"
            Case 35
                stBUFF = "TAB_TAB"
            Case 4
                stBUFF = "TabSTAB Sportsbet"
            Case 59
                stBUFF = "TABOTABOzBet"
            Case 16
                stBUFF = "TATTTattsBet"
            Case 211
                stBUFF = "TopSTopSport"
            Case 198
                stBUFF = "UnToUnitab Tote"
            Case 95
                stBUFF = "5DIM5 Dimes"
            Case 141
                stBUFF = "BGuaBet Guardian"
            Case 73
                stBUFF = "BeCrBetCRIS"
            Case 206
                stBUFF = "BONLBetOnline"
            Case 191
                stBUFF = "BeUSBetUS"
            Case 87
                stBUFF = "BODOBodog"
            Case 165
                stBUFF = "BoMaBookmaker"
            Case 128
                stBUFF = "CaSpCaribSports"
            Case 110
                stBUFF = "DSIsDSI Sportsbook"
            Case 92
                stBUFF = "HOLLHollywood"
            Case 70
                stBUFF = "INTOIntertops"
            Case 108
                stBUFF = "JAZZJazz Sports"
            Case 140
                stBUFF = "JUSTJust Bet"
            Case 126
                stBUFF = "LeSpLegendzSports"
            Case 185
                stBUFF = "MATCMatchbook"
            Case 53
                stBUFF = "PINAPinnacle"
            Case 103
                stBUFF = "SsBISportsBetting"
            Case 46
                stBUFF = "ThGRTheGreek"
            Case 194
                stBUFF = "TitaTitanBet"
            Case 133
                stBUFF = "YoWaYouWager"
            ' Unknown IDs build the code and name from the number itself; for example 7 gives
            ' "b007b007", so the code is "b007" and the name is "b007".
            Case Else
                stBUFF = "b" & Format(shBook_ID, "000") & "b" & Format(shBook_ID, "000")
        End Select

        ' Mid is 1-based. The first four characters are the code, and Mid(stBUFF, 5) takes
        ' everything after them, spaces included; for example "CORACoral Bookmakers" gives "CORA"
        ' and "Coral Bookmakers".
        FceBookIDtoBOOK4 = Mid(stBUFF, 1, 4)
        stNAZ_UPL = Mid(stBUFF, 5)

    End Function

End Module
