' Polls a CNC and its PLC through the CncArea, PlcArea and Cnc objects and mirrors their data
' areas into module-level arrays. LeggiAreeR reads blocks of R doubles into the tAreeR records,
' while ScambiaAreeU reads PLC input words before writing output words and then decodes console
' status for two units when sConsoleAutomatica is "C". Both routines first refresh bCncIsInReset
' from bit &H100 of the CNC status. Each transfer uses a typed buffer that is sized for the
' target, wrapped as an Object by VB6.CopyArray, and copied element by element into the shared
' arrays. ScriviKeyFileConfig stores one key in a profile file through WritePrivateProfileString.
Option Compare Text
Option Strict Off
Option Explicit On

Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Module Generali

    'x ESE

    'x Cann.Secondaria

    'x PLC / CNC Word Area    
    '
    '
    '

    'x Kjellberg
    '
    '
    '
    '

    '
    ' Le aree R
    '

    Sub LeggiAreeR()

        Dim i As Short
        Dim esito As Short
        Dim Dati As Object
        Dim Dati_DATI() As Double
        '

        Dim Stato As Integer

        ''''''
        'CNC K
        Try

            ' If GetStatus throws, the empty Catch leaves bCncIsInReset at the value it had from
            ' the previous call.
            Stato = Cnc.GetStatus
            If Stato And &H100 Then
                bCncIsInReset = True
            Else
                bCncIsInReset = False
            End If

        Catch ex As Exception

        End Try

        ' The buffer gets the same upper bound as the target, so the count passed is UBound + 1,
        ' the element count: an upper bound of 13 reads 14 doubles from the base offset. CopyArray
        ' hands RDoubleRead an Object holding a zero-filled Double array.
        ReDim Dati_DATI(UBound(tAreeR.Flag.Dati))
        Dati = VB6.CopyArray(Dati_DATI)
        '''''''''''''''''''

        Try
            ' Each block has its own Try, so a failed read is traced and the following blocks are
            ' still read. The order is Flag, RxPSE, RxGCE, RxPSP, RxGCP, which is not ascending
            ' offset order.
            esito = CncArea.RDoubleRead(KjellbergScambio_Prima_R + 0, Dati, UBound(tAreeR.Flag.Dati) + 1)

            ' With Option Strict Off, each Object element is converted to Double on assignment. If
            ' an exception occurs partway through, the elements already copied keep their new
            ' values and the rest keep the old ones.
            For i = 0 To UBound(tAreeR.Flag.Dati)
                tAreeR.Flag.Dati(i) = Dati(i)
            Next
        Catch ex As Exception
            frmTrace1.ShowTrace("Errore RDoubleRead: esito= " & Hex(esito))
        End Try
        ''''''''''''''''''

        ReDim Dati_DATI(UBound(tAreeR.RxPSE.Dati))
        Dati = VB6.CopyArray(Dati_DATI)
        ''''''''''''

        Try
            ' RxPSE starts 14 doubles after the exchange base.
            esito = CncArea.RDoubleRead(KjellbergScambio_Prima_R + 14, Dati, UBound(tAreeR.RxPSE.Dati) + 1)

            For i = 0 To UBound(tAreeR.RxPSE.Dati)
                tAreeR.RxPSE.Dati(i) = Dati(i)
            Next
        Catch ex As Exception
            frmTrace1.ShowTrace("Errore RDoubleRead: esito= " & Hex(esito))
        End Try

        ''''''''''''
        ReDim Dati_DATI(UBound(tAreeR.RxGCE.Dati))
        Dati = VB6.CopyArray(Dati_DATI)
        ''''''''''''

        Try
            ' RxGCE starts 41 doubles after the exchange base, which is past RxPSP at 16.
            esito = CncArea.RDoubleRead(KjellbergScambio_Prima_R + 41, Dati, UBound(tAreeR.RxGCE.Dati) + 1)

            For i = 0 To UBound(tAreeR.RxGCE.Dati)
                tAreeR.RxGCE.Dati(i) = Dati(i)
            Next
        Catch ex As Exception
            frmTrace1.ShowTrace("Errore RDoubleRead: esito= " & Hex(esito))
        End Try

        ''''''''''''
        ReDim Dati_DATI(UBound(tAreeR.RxPSP.Dati))
        Dati = VB6.CopyArray(Dati_DATI)
        ''''''''''''

        Try
            ' RxPSP starts at offset 16, between RxPSE at 14 and RxGCE at 41.
            esito = CncArea.RDoubleRead(KjellbergScambio_Prima_R + 16, Dati, UBound(tAreeR.RxPSP.Dati) + 1)

            For i = 0 To UBound(tAreeR.RxPSP.Dati)
                tAreeR.RxPSP.Dati(i) = Dati(i)
            Next
        Catch ex As Exception
            frmTrace1.ShowTrace("Errore RDoubleRead: esito= " & Hex(esito))
        End Try


        ''''''''''''
        ReDim Dati_DATI(UBound(tAreeR.RxGCP.Dati))
        Dati = VB6.CopyArray(Dati_DATI)
        ''''''''''''

        Try
            ' RxGCP starts 43 doubles after the exchange base.
            esito = CncArea.RDoubleRead(KjellbergScambio_Prima_R + 43, Dati, UBound(tAreeR.RxGCP.Dati) + 1)

            For i = 0 To UBound(tAreeR.RxGCP.Dati)
                tAreeR.RxGCP.Dati(i) = Dati(i)
            Next
        Catch ex As Exception
            frmTrace1.ShowTrace("Errore RDoubleRead: esito= " & Hex(esito))
        End Try

        ''''''''''''
        'CNC K layer_2
        ReDim Dati_DATI(UBound(tAreeR.Stat.Dati))
        Dati = VB6.CopyArray(Dati_DATI)
        ''''''''''''

        Try

            ' Stat is the only block read from the debug base rather than the exchange base.
            esito = CncArea.RDoubleRead(KjellbergDebug_Prima_R + 0, Dati, UBound(tAreeR.Stat.Dati) + 1)
            For i = 0 To UBound(tAreeR.Stat.Dati)
                tAreeR.Stat.Dati(i) = Dati(i)
            Next


        Catch ex As Exception
            frmTrace1.ShowTrace("Errore RDoubleRead: esito= " & Hex(esito))
        End Try

    End Sub

    '''''''''''''''''''''''''''''''''''''''''''''''
    Sub ScambiaAreeU()

        Dim i As Short
        Dim esito As Short
        Dim DatiS() As Short
        Dim Dati() As UShort
        ' Dati_DATI is reused for every transfer in this routine and holds whichever typed buffer
        ' was wrapped last: UShort, Short or Double.
        Dim Dati_DATI As Object
        Dim DatiD() As Double

        Dim Stato As Integer

        'CNC K
        Try

            ' This is the same reset-bit test as in LeggiAreeR, so either routine keeps
            ' bCncIsInReset current.
            Stato = Cnc.GetStatus
            If Stato And &H100 Then
                bCncIsInReset = True
            Else
                bCncIsInReset = False
            End If

        Catch ex As Exception

        End Try

        Try
            ' When IsInAlt returns 1, the routine returns before any PLC transfer, so that call
            ' does no reads, no writes, no AggiornaWords and no console decoding. If IsInAlt
            ' throws, the exception is swallowed and the exchange goes ahead.
            If Cnc.IsInAlt = 1 Then
                ReDim Dati(ReadWordNumeroU - 1)
                ReDim Dati(WriteWordNumeroU - 1)
                Exit Sub
            End If

        Catch ex As Exception

        End Try

        ' The copy loop below indexes the buffer up to UBound(ReadWordU), so ReadWordU may hold at
        ' most ReadWordNumeroU elements.
        ReDim Dati(ReadWordNumeroU - 1)
        Dati_DATI = VB6.CopyArray(Dati)

        Try
            esito = PlcArea.UWordRead(ReadWordPrimaU, Dati_DATI, ReadWordNumeroU)

            For i = 0 To UBound(ReadWordU)
                ReadWordU(i) = Dati_DATI(i)
            Next

        Catch ex As Exception
            ' A failed read ends the whole call, so no outputs are written in a cycle whose inputs
            ' were not refreshed.
            frmTrace1.ShowTrace("Errore UWordRead: " & ex.Message)
            Exit Sub
        End Try

        ' Slots past UBound(WriteWordU) stay zero in the buffer but are still written, because the
        ' count sent is WriteWordNumeroU.
        ReDim Dati(WriteWordNumeroU - 1)
        Dati_DATI = VB6.CopyArray(Dati)

        For i = 0 To UBound(WriteWordU)
            Dati_DATI(i) = WriteWordU(i)
        Next i

        Try
            esito = PlcArea.UWordWrite(WriteWordPrimaU, Dati_DATI, WriteWordNumeroU)

        Catch ex As Exception
            ' A write failure is only traced, and the routine continues with the XPR block and
            ' AggiornaWords.
            frmTrace1.ShowTrace("Errore UWordWrite: " & ex.Message)
        End Try

        '''''''''''''''''''''''''''''''''''
        If sConsoleAutomatica = "X" Then
            ' Under Option Compare Text, the test against "X" also matches "x".
            ReDim Dati(ReadWordNumeroU_XPR - 1)
            Dati_DATI = VB6.CopyArray(Dati)

            Try
                esito = PlcArea.UWordRead(ReadWordPrimaU_XPR, Dati_DATI, ReadWordNumeroU_XPR)

                For i = 0 To UBound(ReadWordU_XPR)
                    ReadWordU_XPR(i) = Dati_DATI(i)
                Next

            Catch ex As Exception
                frmTrace1.ShowTrace("Errore UWordRead: " & ex.Message)
                ' Here too a failed XPR read exits, which skips the XPR write, AggiornaWords and
                ' the console section.
                Exit Sub
            End Try
        End If

        ' The XPR write happens only after its read succeeded, because a failed read has already
        ' left the Sub.
        If sConsoleAutomatica = "X" Then
            ReDim Dati(WriteWordNumeroU_XPR - 1)
            Dati_DATI = VB6.CopyArray(Dati)

            For i = 0 To UBound(WriteWordU_XPR)
                Dati_DATI(i) = WriteWordU_XPR(i)
            Next i

            Try
                esito = PlcArea.UWordWrite(WriteWordPrimaU_XPR, Dati_DATI, WriteWordNumeroU_XPR)

            Catch ex As Exception
                frmTrace1.ShowTrace("Errore UWordWrite: " & ex.Message)
            End Try
        End If

        ' This runs after the U and XPR writes. Any change it makes to those write words goes out
        ' on the next call, while the Cylevan input words below are written in this same call.
        AggiornaWords()

        ' Only "C" has a branch. For any other value, including "X", the routine ends after
        ' AggiornaWords.
        Select Case sConsoleAutomatica

            Case "C"

                ' The two input-word writes use Short buffers, and each element is converted from
                ' the source arrays on assignment.
                ReDim DatiS(DigInpWriteWordNumero_Cylevan - 1)
                Dati_DATI = VB6.CopyArray(DatiS)
                For i = 0 To UBound(DigInpWriteWord_Cylevan)
                    Dati_DATI(i) = DigInpWriteWord_Cylevan(i)
                Next i

                Try
                    esito = PlcArea.UWordWrite(DigInpWriteWordPrima_Cylevan, Dati_DATI, DigInpWriteWordNumero_Cylevan)

                Catch ex As Exception
                    frmTrace1.ShowTrace("Errore UWordWrite: " & ex.Message)
                End Try

                ReDim DatiS(AnaInpWriteWordNumero_Cylevan - 1)
                Dati_DATI = VB6.CopyArray(DatiS)
                For i = 0 To UBound(AnaInpWriteWord_Cylevan)
                    Dati_DATI(i) = AnaInpWriteWord_Cylevan(i)
                Next i

                Try
                    esito = PlcArea.UWordWrite(AnaInpWriteWordPrima_Cylevan, Dati_DATI, AnaInpWriteWordNumero_Cylevan)

                Catch ex As Exception
                    frmTrace1.ShowTrace("Errore UWordWrite: " & ex.Message)
                End Try

                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                '
                ' Lettura dalla Macchinta a CNC
                '
                ReDim DatiS(DigOutReadWordNumero_Cylevan - 1)
                Dati_DATI = VB6.CopyArray(DatiS)
                ' The two console reads that follow, and the float read at the end, are not inside
                ' a Try, so an exception from them goes up to the caller.
                esito = PlcArea.UWordRead(DigOutReadWordPrima_Cylevan, Dati_DATI, DigOutReadWordNumero_Cylevan)

                For i = 0 To UBound(DigOutReadWord_Cylevan)
                    DigOutReadWord_Cylevan(i) = Dati_DATI(i)
                Next




                ' The analog read uses the UShort buffer, while the digital read above uses a
                ' Short buffer.
                ReDim Dati(AnaOutReadWordNumero_Cylevan - 1)
                Dati_DATI = VB6.CopyArray(Dati)
                esito = PlcArea.UWordRead(AnaOutReadWordPrima_Cylevan, Dati_DATI, AnaOutReadWordNumero_Cylevan)

                For i = 0 To UBound(AnaOutReadWord_Cylevan)
                    AnaOutReadWord_Cylevan(i) = Dati_DATI(i)
                Next

                ' Protocol mode comes from bit &H80 of the first digital word. With bDebug on it
                ' is forced to 1, which selects the divide-by-10 branch below.
                If Not bDebug Then

                    If DigOutReadWord_Cylevan(0) And &H80 Then
                        nProtocolMode_Cylevan = 1
                    Else
                        nProtocolMode_Cylevan = 0
                    End If
                Else
                    nProtocolMode_Cylevan = 1
                End If

                If bDebug Then

                    ' With bDebug on, the words just read are overwritten with fixed values before
                    ' decoding, so tDatiPerTest_C shows those constants and not the PLC data.
                    DigOutReadWord_Cylevan(0) = C0_ESE

                    DigOutReadWord_Cylevan(1) = &H621

                    AnaOutReadWord_Cylevan(0) = &H7B  'TensArco
                    AnaOutReadWord_Cylevan(1) = &H1A5 'CorrenteArco

                    AnaOutReadWord_Cylevan(2) = &H71 
                    AnaOutReadWord_Cylevan(3) = &H86 
                    AnaOutReadWord_Cylevan(4) = &H70 
                    AnaOutReadWord_Cylevan(5) = &H7B 

                    AnaOutReadWord_Cylevan(6) = &H86
                    AnaOutReadWord_Cylevan(7) = &H91
                    DigOutReadWord_Cylevan(2) = &H2
                    DigOutReadWord_Cylevan(3) = &H10
                    AnaOutReadWord_Cylevan(8) = &HD5
                    AnaOutReadWord_Cylevan(9) = &H335
                    AnaOutReadWord_Cylevan(10) = &HD5
                    AnaOutReadWord_Cylevan(11) = &H17
                    AnaOutReadWord_Cylevan(12) = &HD4
                    AnaOutReadWord_Cylevan(13) = &HDF
                    AnaOutReadWord_Cylevan(14) = &HEA
                    AnaOutReadWord_Cylevan(15) = &HF5
                End If

                ' The two units are laid out by index. Unit i uses digital words 2i and 2i+1 and
                ' analog words 8i to 8i+7, so unit 1 reads digital words 2 and 3 and analog words
                ' 8 to 15. DigOutReadWord_Cylevan needs at least 4 elements and
                ' AnaOutReadWord_Cylevan at least 16.
                For i = 0 To 1
                    With tDatiPerTest_C(i)
                        ' Each flag tests a single bit of the first word. For example, a word of
                        ' &H25 gives bCurrentFlow (&H1), bProcessActive (&H4) and
                        ' bPowerSourceReady (&H20) as True and the other low-byte flags as False.
                        .bCurrentFlow = (DigOutReadWord_Cylevan(2 * i + 0) And &H1) <> 0
                        .bRunAcknowledge = (DigOutReadWord_Cylevan(2 * i + 0) And &H2) <> 0
                        .bProcessActive = (DigOutReadWord_Cylevan(2 * i + 0) And &H4) <> 0
                        .bMainCurrent = (DigOutReadWord_Cylevan(2 * i + 0) And &H8) <> 0
                        .bPowerSourceReady = (DigOutReadWord_Cylevan(2 * i + 0) And &H20) <> 0
                        .bCommunicationReady = (DigOutReadWord_Cylevan(2 * i + 0) And &H40) <> 0
                        .bProtocolMode = (DigOutReadWord_Cylevan(2 * i + 0) And &H80) <> 0
                        ' The high byte is the error code: shifting &H0C21 right by 8 gives &H0C,
                        ' and the mask keeps only those 8 bits, giving 12.
                        .sErrorCode = (DigOutReadWord_Cylevan(2 * i + 0) >> 8) And &HFF

                        ' The second word of each unit holds gas-flow, arc and acknowledge bits.
                        ' Bits &H800 to &H4000 are not decoded.
                        .bPlasmaPreflowActive = (DigOutReadWord_Cylevan(2 * i + 1) And &H1) <> 0
                        .bPlasmaCutflowActive = (DigOutReadWord_Cylevan(2 * i + 1) And &H2) <> 0
                        .bSecondaryPreflowActive = (DigOutReadWord_Cylevan(2 * i + 1) And &H4) <> 0
                        .bSecondaryCutflowActive = (DigOutReadWord_Cylevan(2 * i + 1) And &H8) <> 0
                        .bPurgeActive = (DigOutReadWord_Cylevan(2 * i + 1) And &H10) <> 0
                        .bConsoleReady = (DigOutReadWord_Cylevan(2 * i + 1) And &H20) <> 0
                        .bArcTransferred = (DigOutReadWord_Cylevan(2 * i + 1) And &H40) <> 0
                        .bPilotArcActive = (DigOutReadWord_Cylevan(2 * i + 1) And &H80) <> 0
                        .bCornerAknlowledge = (DigOutReadWord_Cylevan(2 * i + 1) And &H100) <> 0

                        .bSpotAcknowledge = (DigOutReadWord_Cylevan(2 * i + 1) And &H200) <> 0
                        .bMarkAcknowledge = (DigOutReadWord_Cylevan(2 * i + 1) And &H400) <> 0
                        .bHardFault = (DigOutReadWord_Cylevan(2 * i + 1) And &H8000) <> 0

                        ' In mode 1 every raw value is divided by 10, so a raw 425 becomes 42.5.
                        ' Every channel except arc current then goes through AggiornaPunto, and
                        ' arc current is assigned unchanged.
                        If nProtocolMode_Cylevan = 1 Then
                            .sArcVoltageMeasure = AggiornaPunto(AnaOutReadWord_Cylevan(8 * i + 0) / 10)
                            .sArcCurrentMeasure = AnaOutReadWord_Cylevan(8 * i + 1) / 10
                            .sCoolantTemperatureMeasure = AggiornaPunto(AnaOutReadWord_Cylevan(8 * i + 2) / 10)
                            .sCoolantFlowMeasure = AggiornaPunto(AnaOutReadWord_Cylevan(8 * i + 3) / 10)
                            .sPressureMeasurePlasmaPreflow = AggiornaPunto(AnaOutReadWord_Cylevan(8 * i + 4) / 10)
                            .sPressureMeasurePlasmaCutflow = AggiornaPunto(AnaOutReadWord_Cylevan(8 * i + 5) / 10)
                            .sPressureMeasureSecondaryPreflow = AggiornaPunto(AnaOutReadWord_Cylevan(8 * i + 6) / 10)
                            .sPressureMeasureSecondaryCutflow = AggiornaPunto(AnaOutReadWord_Cylevan(8 * i + 7) / 10)
                        Else
                            ' In mode 0 each channel goes through its own scaling function instead
                            ' of the common divide-by-10.
                            .sArcVoltageMeasure = ScalaArcVoltage(AnaOutReadWord_Cylevan(8 * i + 0))
                            .sArcCurrentMeasure = ScalaArcCurrent(AnaOutReadWord_Cylevan(8 * i + 1))
                            .sCoolantTemperatureMeasure = ScalaCoolantTemperature(AnaOutReadWord_Cylevan(8 * i + 2))
                            .sCoolantFlowMeasure = ScalaCoolantFlow(AnaOutReadWord_Cylevan(8 * i + 3))
                            .sPressureMeasurePlasmaPreflow = ScalaPlasmaPreflow(AnaOutReadWord_Cylevan(8 * i + 4))
                            .sPressureMeasurePlasmaCutflow = ScalaPlasmaCutflow(AnaOutReadWord_Cylevan(8 * i + 5))
                            .sPressureMeasureSecondaryPreflow = ScalaSecondaryPreflow(AnaOutReadWord_Cylevan(8 * i + 6))
                            .sPressureMeasureSecondaryCutflow = ScalaSecondaryCutflow(AnaOutReadWord_Cylevan(8 * i + 7))
                        End If

                    End With
                Next i

                ''''''''''''''''''''''''''''''''''''''''
                '
                ' Lettura stato allarme (valori analogici)
                '
                ReDim DatiD(DataReadLongNumero_Cylevan - 1)
                ' The float block is read into a Double buffer, and DataReadLong_Cylevan must not
                ' have more elements than DataReadLongNumero_Cylevan.
                Dati_DATI = VB6.CopyArray(DatiD)

                esito = PlcArea.UFloatRead(DataReadLongPrima_Cylevan, Dati_DATI, DataReadLongNumero_Cylevan)

                For i = 0 To UBound(DataReadLong_Cylevan)
                    DataReadLong_Cylevan(i) = Dati_DATI(i)
                Next

        End Select

    End Sub

    ' ***************************************************************************
    '
    ' Nome della Funzione : ScriviKeyFileConfig
    ' Scopo               : Scrittura dati sul file di config
    '
    ' ***************************************************************************
    Sub ScriviKeyFileConfig(ByRef szSezione As String, ByRef szKey As String, ByRef szDato As String, ByRef szConfigFile As String)

        Dim nRis


        ' An empty value is stored as "0", so the key is never written blank. The result in nRis
        ' is not checked, so a failed write goes unnoticed.
        If szDato <> "" Then
            nRis = WritePrivateProfileString(szSezione, szKey, szDato, szConfigFile)
        Else
            nRis = WritePrivateProfileString(szSezione, szKey, "0", szConfigFile)
        End If

    End Sub
End Module
