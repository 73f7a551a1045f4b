' Turns hourly forecast arrays, held in shared module-level globals, into race weather settings: a
' weather class, a variation level, a rain value and a cloud value, plus German text labels. The
' weather routines read a block of _gRaceTime hours that begins near _gDAyIndex*24 + _gHourIndex,
' so those globals and the arrays must be filled first. accWetterKLasse or accWetterKLasse2 writes
' _gWetterKlasse, and accVariation then reads it to choose its formulas. accVariation writes
' _gRainAcc, _gCloudACC, _gWVariation and _gWRainWahr, and accClouds later reads _gRainAcc. Most
' numbers come from linear interpolation between fixed pairs of anchor values.
Namespace AccServerManagerVX
Module Module_WeatherMain

    ''' <summary>
    ''' Builds the time by adding the whole or fractional second count to the UTC epoch, so negative
    ''' stamps give times before the epoch.
    ''' </summary>
    Public Function UnixTimeStampToDateTime(unixTimeStamp As Long) As DateTime
        ' Unix timestamp is seconds past epoch
        Dim dtDateTime As New DateTime(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc)
        ' ToLocalTime shifts by the running machine's time zone, so the same stamp can show
        ' different clock times on different hosts.
        dtDateTime = dtDateTime.AddSeconds(unixTimeStamp).ToLocalTime()
        Return dtDateTime
    End Function

    'Inter regn krasse in acc
    Public Function accRain(ByVal realRain As Double) As Double
        ' Maps a real rainfall amount onto a 2–100 scale through nine bands, each interpolating
        ' linearly from its lower to its upper anchor; exactly 0 returns 0 rather than the first
        ' band's 2.
        If (realRain = 0) Then
            Return 0
        Else
            ' Each band excludes its lower bound and includes its upper one, and neighbouring
            ' bands share the anchor output at their border, so the curve has no jumps (0.1 gives
            ' 7 from either side).
            Dim uVW As Double, oVW As Double, uKLW As Double, oKLW As Double
            If (realRain > 0.0 And realRain <= 0.1) Then

                uVW = 0
                oVW = 0.1
                uKLW = 2
                oKLW = 7

                Dim differenzVW As Double = oVW - uVW
                Dim differenzKLW As Double = oKLW - uKLW

                ' Example for the next band: 0.3 lands in 0.1–0.5, giving 7 + 4 * ((0.3 - 0.1) /
                ' 0.4) = 9.
                Return uKLW + differenzKLW * ((realRain - uVW) / differenzVW)

            ElseIf (realRain > 0.1 And realRain <= 0.5) Then
                uVW = 0.1
                oVW = 0.5
                uKLW = 7
                oKLW = 11

                Dim differenzVW As Double = oVW - uVW
                Dim differenzKLW As Double = oKLW - uKLW

                Return uKLW + differenzKLW * ((realRain - uVW) / differenzVW)

            ElseIf (realRain > 0.5 And realRain <= 1.5) Then
                uVW = 0.5
                oVW = 1.5
                uKLW = 11
                oKLW = 15

                Dim differenzVW As Double = oVW - uVW
                Dim differenzKLW As Double = oKLW - uKLW

                Return uKLW + differenzKLW * ((realRain - uVW) / differenzVW)

            ElseIf (realRain > 1.5 And realRain <= 2.5) Then
                uVW = 1.5
                oVW = 2.5
                uKLW = 15
                oKLW = 25

                Dim differenzVW As Double = oVW - uVW
                Dim differenzKLW As Double = oKLW - uKLW

                Return uKLW + differenzKLW * ((realRain - uVW) / differenzVW)

            ElseIf (realRain > 2.5 And realRain <= 10) Then
                uVW = 2.5
                oVW = 10
                uKLW = 25
                oKLW = 47

                Dim differenzVW As Double = oVW - uVW
                Dim differenzKLW As Double = oKLW - uKLW

                Return uKLW + differenzKLW * ((realRain - uVW) / differenzVW)

            ElseIf (realRain > 10 And realRain <= 50) Then
                uVW = 10
                oVW = 50
                uKLW = 47
                oKLW = 51

                Dim differenzVW As Double = oVW - uVW
                Dim differenzKLW As Double = oKLW - uKLW

                Return uKLW + differenzKLW * ((realRain - uVW) / differenzVW)

            ElseIf (realRain > 50 And realRain <= 100) Then
                uVW = 50
                oVW = 100
                uKLW = 51
                oKLW = 72

                Dim differenzVW As Double = oVW - uVW
                Dim differenzKLW As Double = oKLW - uKLW

                Return uKLW + differenzKLW * ((realRain - uVW) / differenzVW)

            ElseIf (realRain > 100 And realRain <= 150) Then
                uVW = 100
                oVW = 150
                uKLW = 72
                oKLW = 75

                Dim differenzVW As Double = oVW - uVW
                Dim differenzKLW As Double = oKLW - uKLW

                Return uKLW + differenzKLW * ((realRain - uVW) / differenzVW)

            ElseIf (realRain > 150 And realRain <= 305) Then
                ' Values above 305, negative values and NaN match no band, so the function reaches
                ' End Function and returns Double's default 0.
                uVW = 150
                oVW = 305
                uKLW = 75
                oKLW = 100

                Dim differenzVW As Double = oVW - uVW
                Dim differenzKLW As Double = oKLW - uKLW

                Return uKLW + differenzKLW * ((realRain - uVW) / differenzVW)
            End If
        End If

    End Function

    ''' <summary>
    ''' Averages the 24 hourly values of the selected day; _gHourIndex does not affect the result.
    ''' </summary>
    Public Function accMidTemp() As Double
        ' Example: _gDAyIndex 2 sums _gowmTemp2m(48) through _gowmTemp2m(71) and divides by 24.
        Dim index As Integer = (_gDAyIndex * 24)
        Dim indexEnd As Integer = (_gDAyIndex * 24) + _gHourIndex + 1
        Dim o, p As Integer
        Dim S As Double
        For o = index To index + 23
            S += _gowmTemp2m(o)
        Next
        Return (S / 24)
    End Function

    '   Aus Wetter Katalog extrahiert
    '   Himmel klasifizierung fals unter 0.5 Heiterbewölkt sonst Regen/Schauer
    Public Sub accWetterKLasse()
        ' Sets _gWetterKlasse to 0, 1 or 2 from the share of hours with precipitation above zero
        ' in the _gRaceTime hours starting at the current hour.
        Dim index As Integer = (_gDAyIndex * 24) + _gHourIndex
        Dim indexEnd As Integer = (_gDAyIndex * 24) + _gHourIndex + 1
        Dim o, p As Integer
        Dim S As Double
        Dim RegenProb, Summe_Regen As Double, NichtRegen As Double
        Dim RegenWahr As Double
        Dim rKlasse As Integer
        ' One array slot per race hour; the array must hold at least index + _gRaceTime entries or
        ' the read goes out of range.
        For o = 1 To _gRaceTime
            If (_gowmPrecipitation(index) > 0) Then
                S += S
                Summe_Regen += 1
            Else
                NichtRegen += 1
            End If
            index += 1
        Next
        ' With _gRaceTime 0 this is 0/0, which gives NaN as a Double; NaN fails every comparison
        ' below, so the class ends as 0.
        Dim RegianMW As Double = Summe_Regen / _gRaceTime
        Dim NichtRegianMW As Double = NichtRegen / _gRaceTime

        ' The thresholds widen with race length. With 2 hours the share can only be 0, 0.5 or 1,
        ' giving class 0, 1 or 2; with 4 hours and 3 wet hours the share is 0.75, which is not
        ' above 0.75, so class 1.
        If (_gRaceTime >= 0 And _gRaceTime < 3) Then
            If (RegianMW > 0.5) Then
                rKlasse = 2
            ElseIf (RegianMW = 0.5) Then
                rKlasse = 1
            Else
                rKlasse = 0
            End If
        ElseIf (_gRaceTime = 3) Then
            If (RegianMW > 0.7) Then
                rKlasse = 2
            ElseIf (RegianMW > 0.4 And RegianMW <= 0.7) Then
                rKlasse = 1
            Else
                rKlasse = 0
            End If
        ElseIf (_gRaceTime > 3) Then
            If (RegianMW > 0.75) Then
                rKlasse = 2
            ElseIf (RegianMW > 0.25 And RegianMW <= 0.75) Then
                rKlasse = 1
            Else
                rKlasse = 0
            End If
        End If
        _gWetterKlasse = rKlasse
    End Sub

    '  Aus Wetter Katalog extrahiert
    '  verbessert
    Public Sub accWetterKLasse2()
        ' Sets _gWetterKlasse from _gowmWMO codes for short races and from the precipitation share
        ' for races longer than 3 hours.
        Dim index As Integer = (_gDAyIndex * 24) + _gHourIndex
        Dim o, p, u, OM, sn As Integer
        Dim S As Double
        Dim RegenProb, Summe_Regen As Double, NichtRegen As Double
        Dim rKlasse As Integer
        Dim regent As Integer = 0
        Dim StarkRegen As Integer = 0
        Dim SchauerS As Integer = 0
        Dim Nregen As Integer = 0
        For o = 1 To _gRaceTime

            ' Codes 51–55, 61–65 and 80–83 are counted in three separate buckets; every other code
            ' counts as dry.
            If (_gowmWMO(index) >= 51 And _gowmWMO(index) <= 55) Then
                regent += 1
            ElseIf (_gowmWMO(index) >= 61 And _gowmWMO(index) <= 65) Then
                StarkRegen += 1
            ElseIf (_gowmWMO(index) >= 80 And _gowmWMO(index) <= 83) Then
                SchauerS += 1
            Else
                Nregen += 1
            End If
            index += 1
        Next

        Dim MwRegent As Double = regent / _gRaceTime
        Dim MwSchauerS As Double = SchauerS / _gRaceTime
        Dim MwShauerM As Double = StarkRegen / _gRaceTime
        Dim MwNRegen As Double = Nregen / _gRaceTime
        Dim Regen As Double = MwShauerM + MwSchauerS + MwRegent
        ' This second block starts one hour later than the code loop above, so the two measures
        ' cover hours shifted by one.
        Dim indexEnd2 As Integer = (_gDAyIndex * 24) + _gHourIndex + 1
        For u = 1 To _gRaceTime
            If (_gowmPrecipitation(indexEnd2) > 0) Then
                RegenProb += RegenProb
                Summe_Regen += 1
            Else
                NichtRegen += 1
            End If
            indexEnd2 += 1
        Next
        Dim RegianMW As Double = Summe_Regen / _gRaceTime
        Dim NichtRegianMW As Double = NichtRegen / _gRaceTime

        ' Example with 2 hours and codes 61 and 81: Regen = 1 > 0.5, but 0.5 + 0 is not greater
        ' than 0.5, so class 1 rather than 2.
        If (_gRaceTime >= 0 And _gRaceTime < 3) Then
            If (Regen > 0.5) Then
                If ((MwShauerM) + (MwRegent) > MwSchauerS) Then
                    rKlasse = 2
                Else
                    rKlasse = 1
                End If
            Else
                rKlasse = 0
            End If
        ElseIf (_gRaceTime = 3) Then
            If (Regen > 0.33) Then
                If ((MwShauerM) + (MwRegent) > MwSchauerS) Then
                    rKlasse = 2
                Else
                    rKlasse = 1
                End If
            Else
                rKlasse = 0
            End If
        ElseIf (_gRaceTime > 3) Then
            ' For more than 3 hours only the precipitation share counts, with the same bands as
            ' accWetterKLasse: 0.25–0.75 gives 1, above 0.75 gives 2.
            If (RegianMW > 0.25 And RegianMW <= 0.75) Then
                rKlasse = 1
            ElseIf (RegianMW > 0.75) Then
                rKlasse = 2
            Else
                rKlasse = 0
            End If
        End If
        _gWetterKlasse = rKlasse
    End Sub

    ''' <summary>
    ''' Derives the rain value, cloud value and variation level for the race window and stores them
    ''' in globals; it depends on _gWetterKlasse already being set by one of the class routines.
    ''' </summary>
    Public Sub accVariation()
        Dim index As Integer = (_gDAyIndex * 24) + _gHourIndex
        Dim indexEnd As Integer = (_gDAyIndex * 24) + _gHourIndex + 1
        Dim o, p As Integer
        Dim S As Double
        Dim RegenProb, Summe_Regen, Summe_mmr As Double
        Dim RegenStunden As Integer
        Dim Rain As Double
        Dim clouds, cloudsL, cloudsM As Double
        ' Collects the total rainfall of wet hours only, but cloud cover and rain probability over
        ' every hour.
        For o = 1 To _gRaceTime
            If (_gowmPrecipitation(index) > 0) Then
                Summe_mmr += _gowmPrecipitation(index)
                Summe_Regen += 1
                RegenStunden += 1
            End If

            clouds += _gowmClouds(index)
            RegenProb += _gowmRainProbability(index)
            index += 1
            indexEnd += 1
        Next
        Dim cMW As Double = clouds / _gRaceTime
        Dim rMW As Double = RegenProb / _gRaceTime
        ' With no wet hours this is 0/0, giving NaN; accRain then matches no branch and returns 0,
        ' so Nam is 0.
        Dim rainMMW As Double = Summe_mmr / RegenStunden
        Dim RegianMW As Double = Summe_Regen / _gRaceTime
        ' The mean rain probability is also used as the threshold input of AccWetterDryDesciption.
        _gWRainWahr = rMW
        Dim Nam As Double
        Dim rainAccU, rainAccO, acckLU, acckLO As Double
        Dim rainAcc As Double
        Dim variationU, variationO, vKLU, vKLO As Double
        Dim variation As Double
        Dim tAccWin, CloudWin, indexAK As Double
        Dim oberc As Double
        Nam = accRain(rainMMW)
        ' Class 2: variation falls linearly from 3 at a share of 0.75 to 1 at 1.0; shares from 0.7
        ' to 0.75 give slightly more than 3, and shares below 0.7 keep variation at 0.
        If (_gWetterKlasse = 2) Then
            If (RegianMW >= 0.7 And RegianMW <= 1) Then
                variationU = 0.75
                variationO = 1
                vKLU = 3
                vKLO = 1
                Dim vdiff As Double = variationO - variationU
                Dim vKLdiff As Double = vKLO - vKLU

                ' Example: a share of 0.875 gives 3 + (-2) * (0.125 / 0.25) = 2.
                variation = vKLU + vKLdiff * ((RegianMW - variationU) / vdiff)
            End If

            ' The cloud value is 80 reduced by the rain value, but a rain value of 80 or more
            ' yields a full 80 instead of a value near zero.
            If (Nam < 80) Then
                CloudWin = 80 - Nam
            Else
                CloudWin = 80
            End If
        ElseIf _gWetterKlasse = 1 Then

            ' Class 1: variation forms a peak, rising from 1 at a share of 0.25 to 4 at 0.5 and
            ' falling back to 1 at 0.75; shares outside that span leave variation and the cloud
            ' value at 0.
            If (RegianMW > 0.25 And RegianMW <= 0.5) Then
                variationU = 0.25
                variationO = 0.5
                vKLU = 1
                vKLO = 4
                Dim vdiff As Double = variationO - variationU
                Dim vKLdiff As Double = vKLO - vKLU

                variation = vKLU + vKLdiff * ((RegianMW - variationU) / vdiff)
            ElseIf (RegianMW > 0.5 And RegianMW <= 0.75) Then
                variationU = 0.5
                variationO = 0.75
                vKLU = 4
                vKLO = 1
                Dim vdiff As Double = variationO - variationU
                Dim vKLdiff As Double = vKLO - vKLU

                variation = vKLU + vKLdiff * ((RegianMW - variationU) / vdiff)
            End If

            If (RegianMW > 0.25 And RegianMW <= 0.75) Then
                If (Nam < 80) Then

                    rainAccU = 0.25
                    rainAccO = 0.75
                    acckLU = 45
                    acckLO = 80
                    Dim rainAccdiff As Double = rainAccO - rainAccU
                    Dim rainACCKLdiff As Double = acckLO - acckLU
                    ' Example: share 0.5 and Nam 20 give 45 + 35 * 0.5 - 20 = 42.5.
                    CloudWin = acckLU + rainACCKLdiff * ((RegianMW - rainAccU) / rainAccdiff) - Nam

                Else

                    CloudWin = 80

                End If
            End If

        ElseIf (cMW >= 0 And cMW < 20) Then
            ' Any other class is decided by mean cloud cover: below 20 the variation runs from 0
            ' to 2, and the cloud value is the mean itself.
            variationU = 0
            variationO = 20
            vKLU = 0
            vKLO = 2
            Dim vdiff As Double = variationO - variationU
            Dim vKLdiff As Double = vKLO - vKLU
            variation = vKLU + vKLdiff * ((cMW - variationU) / vdiff)

            CloudWin = cMW
        ElseIf (cMW >= 20 And cMW < 88) Then
            ' The interpolation ends at 80 while the branch reaches 88, so a mean of 88 gives 1 +
            ' 2 * 68 / 60, about 3.27, which rounds to 3.
            variationU = 20
            variationO = 80
            vKLU = 1
            vKLO = 3
            Dim vdiff As Double = variationO - variationU
            Dim vKLdiff As Double = vKLO - vKLU
            variation = vKLU + vKLdiff * ((cMW - variationU) / vdiff)

            CloudWin = cMW
        ElseIf (rMW < 50) Then
            ' Heavy cloud with a mean rain probability below 50 maps cloud 88–100 onto a cloud
            ' value of 70–88 and a variation of 1–3.
            acckLU = 88
            acckLO = 100
            tAccWin = 70
            oberc = 88

            variationU = 88
            variationO = 100
            vKLU = 1
            vKLO = 3

            Dim rainMWACK As Double = acckLO - acckLU
            Dim rainMWKlDiff As Double = oberc - tAccWin
            Dim vdiff As Double = variationO - variationU
            Dim vKLdiff As Double = vKLO - vKLU
            variation = vKLU + vKLdiff * ((cMW - variationU) / vdiff)

            ' Example: mean cloud 94 gives 70 + 18 * (6 / 12) = 79, and variation 1 + 2 * 0.5 = 2.
            CloudWin = tAccWin + rainMWKlDiff * ((cMW - acckLU) / rainMWACK)

        Else
            ' Heavy cloud with a rain probability of 50 or more gets the fixed top variation 4 and
            ' keeps the raw cloud mean.
            variation = 4
            CloudWin = cMW
        End If
        _gRainAcc = Nam
        _gCloudACC = CloudWin
        ' Math.Round rounds halves to even by default, so 2.5 stores 2 and 3.5 stores 4.
        _gWVariation = CInt(Math.Round(variation, 0))
    End Sub

    Public Function AccWetterWetDesciption(Klasse As Integer, Variation As Integer) As String
        Dim VarianteDesc As String
        ' Class 2 and class 1 pick rain or shower labels whose wording grows with variation 0–4;
        ' any other class gets the fair-to-cloudy labels, and a variation outside 0–4 gets the
        ' branch's last label.
        If (Klasse = 2) Then
            If (Variation = 0) Then
                VarianteDesc = "Regen"
            ElseIf (Variation = 1) Then
                VarianteDesc = "Regen sehr langsame Änderung"
            ElseIf (Variation = 2) Then
                VarianteDesc = "Regen langsame Änderung"
            ElseIf (Variation = 3) Then
                VarianteDesc = "Regen mittelschnelle Änderung"
            ElseIf (Variation = 4) Then
                VarianteDesc = "Regen schnelle Änderung"
            Else
                VarianteDesc = "Regen mit extremen Änderungen"
            End If
        ElseIf (Klasse = 1) Then
            If (Variation = 0) Then
                VarianteDesc = "Schauer"
            ElseIf (Variation = 1) Then
                VarianteDesc = "Schauer sehr langsame Änderung"
            ElseIf (Variation = 2) Then
                VarianteDesc = "Schauer langsame Änderung"
            ElseIf (Variation = 3) Then
                VarianteDesc = "Schauer mittelschnelle Änderung"
            ElseIf (Variation = 4) Then
                VarianteDesc = "Schauer schnelle Änderung"
            Else
                VarianteDesc = "Schauer mit extremen Änderungen"
            End If
        Else
            If (Variation = 0) Then
                VarianteDesc = "Heiter-Bewölkt stabil"
            ElseIf (Variation = 1) Then
                VarianteDesc = "Heiter-Bewölkt sehr langsame Änderung"
            ElseIf (Variation = 2) Then
                VarianteDesc = "Heiter-Bewölkt langsame Änderung"
            ElseIf (Variation = 3) Then
                VarianteDesc = "Heiter-Bewölkt mittelschnelle Änderung"
            ElseIf (Variation = 4) Then
                VarianteDesc = "Heiter-Bewölkt schnelle Änderung"
            Else
                VarianteDesc = "Heiter-Bewölkt"
            End If
        End If
        Return VarianteDesc
    End Function

    Public Function AccWetterDryDesciption(RegenWahr As Double, Variation As Integer) As String
        Dim VarianteDesc As String
        ' Uses the same 50 split as accVariation's heavy-cloud case; only above 50 do variations
        ' of 4 or more, and also negative ones, add the "Regen möglich" wording.
        If (RegenWahr <= 50) Then
            If (Variation = 0) Then
                VarianteDesc = "Sonnig"
            ElseIf (Variation = 1) Then
                VarianteDesc = "Heiter bis bewölkt"
            ElseIf (Variation = 2) Then
                VarianteDesc = "Bewölkt"
            ElseIf (Variation = 3) Then
                VarianteDesc = "Stark bewölkt"
            ElseIf (Variation = 4) Then
                VarianteDesc = "Stark bewölkt"
            Else
                VarianteDesc = "Stark bewölkt"
            End If
        Else
            If (Variation = 0) Then
                VarianteDesc = "Sonnig"
            ElseIf (Variation = 1) Then
                VarianteDesc = "Heiter bis bewölkt"
            ElseIf (Variation = 2) Then
                VarianteDesc = "Bewölkt"
            ElseIf (Variation = 3) Then
                VarianteDesc = "Stark bewölkt"
            ElseIf (Variation >= 4) Then
                VarianteDesc = "Stark bewölkt Regen möglich"
            Else
                VarianteDesc = "Stark bewölkt Regen möglich"
            End If
        End If
        Return VarianteDesc
    End Function

    Public Function accClouds(ByVal rRain As Double, ByVal rcloud As Double, ByVal rCloudL As Double, ByVal rCloudm As Double) As Double
        Dim oberc As Double
        Dim wRainAcc As Double
        ' When rain is present the cloud value is a cap taken from the band of _gRainAllMittel,
        ' reduced by _gRainAcc; a _gRainAcc at or above the cap returns the full cap.
        If (rRain > 0) Then
            ' Caps rise by 9 per band of about 0.111 (51, 60, 69, 78, 87). Example:
            ' _gRainAllMittel 0.6 and _gRainAcc 20 give 69 - 20 = 49; a _gRainAllMittel outside
            ' 0–1 matches no band and returns 0.
            If (_gRainAllMittel >= 0 And _gRainAllMittel < 0.445) Then

                If (_gRainAcc < 51) Then
                    Return 51 - _gRainAcc
                Else
                    Return 51
                End If
            ElseIf (_gRainAllMittel >= 0.445 And _gRainAllMittel < 0.556) Then
                If (_gRainAcc < 60) Then
                    Return 60 - _gRainAcc
                Else
                    Return 60
                End If
            ElseIf (_gRainAllMittel >= 0.556 And _gRainAllMittel < 0.667) Then
                If (_gRainAcc < 69) Then
                    Return 69 - _gRainAcc
                Else
                    Return 69
                End If
            ElseIf (_gRainAllMittel >= 0.667 And _gRainAllMittel < 0.778) Then
                If (_gRainAcc < 78) Then
                    Return 78 - _gRainAcc
                Else
                    Return 78
                End If
            ElseIf (_gRainAllMittel >= 0.778 And _gRainAllMittel <= 1) Then
                If (_gRainAcc < 87) Then
                    Return 87 - _gRainAcc
                Else
                    Return 87
                End If

            End If
        Else
            ' Without rain the given cloud value passes through unchanged.
            Return rcloud

        End If

    End Function

End Module
End Namespace
