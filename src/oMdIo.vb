Option Strict Off
Option Explicit On
Module oMdIo
    ' Exchange with the other two programs of the line through one shared folder: the operator
    ' interface writes utOpi, the simulator writes utSim and reads utPlc, the PLC writes utPlc.
    ' Each record is one binary record (record 1) of its own file in that folder.

    Structure utOpi
        Dim iCutReqTou As Short ' Cut touch
        Dim iStpEmgTou As Short ' E Stop touch
        Dim rTabSpdTar As Single ' Table speed target
    End Structure

    Structure utSim
        Dim rTabSpdMea As Single ' Table speed
        Dim rShrSpdMea As Single ' Shear speed
        Dim rShrAngMea As Single ' Shear angle
        <VBFixedArray(4)> Dim bShrPho() As Boolean ' Photocells 1 to 4

        Public Sub Initialize()
            ReDim bShrPho(4)
        End Sub
    End Structure

    Structure utPlc
        Dim rTabSpdRef As Single ' Table speed reference
        Dim rShrSpdRef As Single ' Shear speed reference
        Dim bShrHcv001 As Boolean ' Hydraulic valves 1 to 3
        Dim bShrHcv002 As Boolean
        Dim bShrHcv003 As Boolean
    End Structure

    Friend Const csOpiFile As String = "Opi.dat"
    Friend Const csSimFile As String = "Sim.dat"
    Friend Const csPlcFile As String = "Plc.dat"

    Dim smFolder As String

    Public Sub init(ByVal sFolder As String)
        smFolder = sFolder
    End Sub

    Public Sub GetOpi(ByRef u As utOpi)
        u = New utOpi
        GetRec(csOpiFile, u)
    End Sub

    Public Sub GetSim(ByRef u As utSim)
        u = New utSim
        u.Initialize()
        GetRec(csSimFile, u)
    End Sub

    Public Sub GetPlc(ByRef u As utPlc)
        u = New utPlc
        GetRec(csPlcFile, u)
    End Sub

    Public Sub SetPlc(ByVal u As utPlc)
        PutRec(csPlcFile, u)
    End Sub

    ' Reads record 1 of the file into u; a file that holds no whole record yet leaves u as it is.
    Friend Sub GetRec(ByVal sFile As String, ByRef u As ValueType)
        Dim sPath As String = IO.Path.Combine(smFolder, sFile)
        If Not IO.File.Exists(sPath) Then Exit Sub
        Dim iFn As Integer = FreeFile()
        FileOpen(iFn, sPath, OpenMode.Random, OpenAccess.Read, OpenShare.Shared, Len(u))
        Try
            If LOF(iFn) >= Len(u) Then FileGet(iFn, u, 1)
        Finally
            FileClose(iFn)
        End Try
    End Sub

    Friend Sub PutRec(ByVal sFile As String, ByVal u As ValueType)
        Dim iFn As Integer = FreeFile()
        FileOpen(iFn, IO.Path.Combine(smFolder, sFile), OpenMode.Random, OpenAccess.Write, OpenShare.Shared, Len(u))
        Try
            FilePut(iFn, u, 1)
        Finally
            FileClose(iFn)
        End Try
    End Sub
End Module
