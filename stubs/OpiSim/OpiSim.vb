' Stand-in for the operator interface and the simulator of the shear line, which are not in this
' repo. It computes nothing: it writes the record it is given into the shared folder, or prints
' the PLC's record, through src/oMdIo.vb, which it compiles. It is not part of the PLC.
'   OpiSim opi FOLDER CUT ESTOP TARGET
'   OpiSim sim FOLDER TABSPD SHRSPD SHRANG PC1 PC2 PC3 PC4   (photocells 1 or 0)
'   OpiSim plc FOLDER
Module OpiSim

    Function Main(ByVal args() As String) As Integer
        If args.Length < 2 Then Return Usage()
        init(args(1))
        Select Case args(0)
            Case "opi"
                If args.Length <> 5 Then Return Usage()
                Dim uOpi As utOpi
                uOpi.iCutReqTou = CShort(args(2))
                uOpi.iStpEmgTou = CShort(args(3))
                uOpi.rTabSpdTar = CSng(Val(args(4)))
                PutRec(csOpiFile, uOpi)
            Case "sim"
                If args.Length <> 9 Then Return Usage()
                Dim uSim As New utSim
                uSim.Initialize()
                uSim.rTabSpdMea = CSng(Val(args(2)))
                uSim.rShrSpdMea = CSng(Val(args(3)))
                uSim.rShrAngMea = CSng(Val(args(4)))
                For i As Integer = 1 To 4
                    uSim.bShrPho(i) = args(4 + i) = "1"
                Next
                PutRec(csSimFile, uSim)
            Case "plc"
                Dim uPlc As utPlc
                GetPlc(uPlc)
                Console.WriteLine("TabSpdRef" & Str(uPlc.rTabSpdRef) & "  ShrSpdRef" & Str(uPlc.rShrSpdRef) & _
                    "  Valves " & Left(CStr(uPlc.bShrHcv001), 1) & Left(CStr(uPlc.bShrHcv002), 1) & Left(CStr(uPlc.bShrHcv003), 1))
            Case Else
                Return Usage()
        End Select
        Return 0
    End Function

    Function Usage() As Integer
        Console.Error.WriteLine("usage: OpiSim opi FOLDER CUT ESTOP TARGET | sim FOLDER TABSPD SHRSPD SHRANG PC1 PC2 PC3 PC4 | plc FOLDER")
        Return 2
    End Function

End Module
