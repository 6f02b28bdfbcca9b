' Three settings holders each keep public fields that a caller fills in, and each has a
' WriteSettings method that writes those fields into a plain text file in the application's
' startup folder, one value per line. Each method also writes the given path, fixed constants and
' folders taken from Options. The file has no labels, so a value is known only by its position,
' and the order of the PrintLine calls is the file format: adding, removing or reordering a call
' shifts every later value. OpenMode.Output recreates the file on each call, so only the last
' write survives. Text fields are written as they are, with no parsing or range check.
Option Strict Off
Option Explicit On 
''' <summary>
''' The numeric thresholds are stored as text and written without conversion, so whatever string a
''' field holds goes into the file unchanged.
''' </summary>
Public Class Pipe1Settings
    Public chkDeleteFiles1 As Boolean
    Public txtMinSeqLength As String

    ''' <summary>
    ''' Each chkUse flag decides whether the txtMinNum field paired with it is written;
    ''' WriteSettings shows what is written when the flag is off.
    ''' </summary>
    Public chkUseMonobase As Boolean
    Public txtMinNumMonobase As String
    Public chkUseDibase As Boolean
    Public txtMinNumDibase As String
    Public chkUseTribase As Boolean
    Public txtMinNumTribase As String
    Public chkUseTetrabase As Boolean
    Public txtMinNumTetrabase As String
    Public chkUsePentabase As Boolean
    Public txtMinNumPentabase As String
    Public chkUseHexabase As Boolean
    Public txtMinNumHexabase As String

    Public chkSortByTag As Boolean
    Public chkRemoveAdapter As Boolean


    ''' <summary>
    ''' Writes set_pipe1.txt in this order: delete flag, BLAST folder, the given path, minimum
    ''' sequence length, six count lines, three constants, two flags, then "win". FreeFile picks an
    ''' unused file number, and FileClose releases it at the end.
    ''' </summary>
    Public Sub WriteSettings(ByVal path As String)
        Dim FileNum As Integer = FreeFile()
        FileOpen(FileNum, Application.StartupPath & "\set_pipe1.txt", OpenMode.Output, OpenAccess.Write)
        PrintLine(FileNum, Bool2String(chkDeleteFiles1))
        PrintLine(FileNum, Options.BlastExeDir)
        PrintLine(FileNum, path)

        PrintLine(FileNum, txtMinSeqLength)
        ' A disabled category still gets its line, filled with "10000000", so the six count lines
        ' always stay in the same places. For example, with only chkUseDibase set, the sixth line
        ' holds txtMinNumDibase, and the fifth and seventh to tenth lines hold "10000000".
        If chkUseMonobase Then
            PrintLine(FileNum, txtMinNumMonobase)
        Else
            PrintLine(FileNum, "10000000")
        End If
        If chkUseDibase Then
            PrintLine(FileNum, txtMinNumDibase)
        Else
            PrintLine(FileNum, "10000000")
        End If
        If chkUseTribase Then
            PrintLine(FileNum, txtMinNumTribase)
        Else
            PrintLine(FileNum, "10000000")
        End If
        If chkUseTetrabase Then
            PrintLine(FileNum, txtMinNumTetrabase)
        Else
            PrintLine(FileNum, "10000000")
        End If
        If chkUsePentabase Then
            PrintLine(FileNum, txtMinNumPentabase)
        Else
            PrintLine(FileNum, "10000000")
        End If
        If chkUseHexabase Then
            PrintLine(FileNum, txtMinNumHexabase)
        Else
            PrintLine(FileNum, "10000000")
        End If

        ' These three values are written as constants rather than from fields, so this class
        ' cannot change them.
        PrintLine(FileNum, "1E-1")
        PrintLine(FileNum, "7")
        PrintLine(FileNum, "1E-3")


        PrintLine(FileNum, Bool2String(chkSortByTag))
        PrintLine(FileNum, Bool2String(chkRemoveAdapter))

        ' The literal "win" is the last line in this file, while the other two files put it in the
        ' middle.
        PrintLine(FileNum, "win")

        FileClose(FileNum)

    End Sub
End Class

Public Class Pipe2Settings
    Public chkDeleteFiles2 As Boolean

    Public txtClustalVersion As String

    Public txtMaxFlankingRegion As String

    Public txtConsensusThreshold As String
    Public chkMakeConsensusSeq As Boolean


    ''' <summary>
    ''' Writes set_pipe2.txt in this order: delete flag, BLAST and ClustalW folders, the constant
    ''' "2", the flanking limit, seven constant thresholds, "win", then the path and the two
    ''' consensus settings. Here the path comes after "win", but in set_pipe1.txt it is third, so
    ''' the path's position differs between the files.
    ''' </summary>
    Public Sub WriteSettings(ByVal path As String)
        Dim FileNum As Integer = FreeFile()
        FileOpen(FileNum, Application.StartupPath & "\set_pipe2.txt", OpenMode.Output, OpenAccess.Write)

        PrintLine(FileNum, Bool2String(chkDeleteFiles2))

        PrintLine(FileNum, Options.BlastExeDir)
        PrintLine(FileNum, Options.ClustalwExeDir)
        PrintLine(FileNum, "2")
        PrintLine(FileNum, txtMaxFlankingRegion)

        PrintLine(FileNum, "8") 'minLearnFlank
        PrintLine(FileNum, "4") 'minverify1
        PrintLine(FileNum, "4") 'minverify2
        PrintLine(FileNum, "4") 'minverify3
        PrintLine(FileNum, "4") 'minverify4
        PrintLine(FileNum, "4") 'minverify5
        PrintLine(FileNum, "1E-40") 'minScore

        PrintLine(FileNum, "win")

        PrintLine(FileNum, path)
        PrintLine(FileNum, txtConsensusThreshold)
        PrintLine(FileNum, Bool2String(chkMakeConsensusSeq))

        FileClose(FileNum)
    End Sub
End Class

''' <summary>
''' Fields with initializers hold default values that are written unless a caller changes them
''' first; the fields without one start as Nothing.
''' </summary>
Public Class Pipe3Settings
    Public chkDeleteFiles3 As Boolean
    Public txtMinFlanking As String
    Public txtMinSeqUsed As String

    Public txtMaxMonoFlanking As String
    Public txtMaxDibaseFlanking As String
    Public txtMinLengthMotif As String
    Public txtMaxLengthMotif As String
    Public txtMinNumberRepeats As String

    Public txtMinLengthPCR As String
    Public txtMaxLengthPCR As String
    Public txtIntervalLength As String

    Public txtPrimer1 As String
    Public txtPrimer2 As String
    Public txtPrimer3 As String
    Public txtPrimer4 As String
    Public txtPrimer5 As String
    Public txtPrimer6 As String

    Public chkSelectCompound As Boolean = True
    Public txtGCClampSize As String = "0"
    Public txtPrimerOptimalSize As String = "20"
    Public txtPrimerMinSize As String = "18"
    Public txtPrimerMaxSize As String = "27"
    Public txtPrimerOptimalTm As String = "60.0"
    Public txtPrimerMinimalTm As String = "57.0"
    Public txtPrimerMaximumTm As String = "63.0"
    Public txtPrimerMaxDiffTm As String = "1000.0"
    Public txtMinPercentGC As String = "20.0"
    Public txtOptimalPercentGC As String = "50.0"
    Public txtMaxPercentGC As String = "80.0"
    Public txtPrimerSelfAny As String = "8.0"
    Public txtPrimerSelfEnd As String = "3.0"
    Public txtPrimerMaxPolyX As String = "5"
    Public txtMaxNumRecursiveRun As String = "3"


    ''' <summary>
    ''' Writes set_pipe3.txt in this order: delete flag, flanking and motif limits, the Primer
    ''' folder, the PCR length range and interval, six primer strings, "win", the path, then the
    ''' sixteen fields that have defaults, in the order they are declared.
    ''' </summary>
    Public Sub WriteSettings(ByVal path As String)
        Dim FileNum As Integer = FreeFile()
        FileOpen(FileNum, Application.StartupPath & "\set_pipe3.txt", OpenMode.Output, OpenAccess.Write)
        PrintLine(FileNum, Bool2String(chkDeleteFiles3))
        PrintLine(FileNum, txtMinFlanking)
        PrintLine(FileNum, txtMinSeqUsed)


        PrintLine(FileNum, txtMaxMonoFlanking)
        PrintLine(FileNum, txtMaxDibaseFlanking)
        PrintLine(FileNum, txtMinLengthMotif)
        PrintLine(FileNum, txtMaxLengthMotif)
        PrintLine(FileNum, txtMinNumberRepeats)

        PrintLine(FileNum, Options.PrimerExeDir)

        PrintLine(FileNum, txtMinLengthPCR)
        PrintLine(FileNum, txtMaxLengthPCR)
        PrintLine(FileNum, txtIntervalLength)

        PrintLine(FileNum, txtPrimer1)
        PrintLine(FileNum, txtPrimer2)
        PrintLine(FileNum, txtPrimer3)
        PrintLine(FileNum, txtPrimer4)
        PrintLine(FileNum, txtPrimer5)
        PrintLine(FileNum, txtPrimer6)

        PrintLine(FileNum, "win")


        PrintLine(FileNum, path)

        ' This is the only Boolean in the tail and goes through Bool2String. The fifteen values
        ' after it are strings written as stored, so the defaults give "20", "18" and "27" for the
        ' three primer sizes.
        PrintLine(FileNum, Bool2String(chkSelectCompound))
        PrintLine(FileNum, txtGCClampSize)
        PrintLine(FileNum, txtPrimerOptimalSize)
        PrintLine(FileNum, txtPrimerMinSize)
        PrintLine(FileNum, txtPrimerMaxSize)
        PrintLine(FileNum, txtPrimerOptimalTm)
        PrintLine(FileNum, txtPrimerMinimalTm)
        PrintLine(FileNum, txtPrimerMaximumTm)
        PrintLine(FileNum, txtPrimerMaxDiffTm)
        PrintLine(FileNum, txtMinPercentGC)
        PrintLine(FileNum, txtOptimalPercentGC)
        PrintLine(FileNum, txtMaxPercentGC)
        PrintLine(FileNum, txtPrimerSelfAny)
        PrintLine(FileNum, txtPrimerSelfEnd)
        PrintLine(FileNum, txtPrimerMaxPolyX)
        PrintLine(FileNum, txtMaxNumRecursiveRun)


        FileClose(FileNum)
    End Sub

End Class
