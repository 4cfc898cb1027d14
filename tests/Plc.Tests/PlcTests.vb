' Drives the PLC form as the program joins it: records written into a fresh folder, the folder
' typed into the path box, Apply pressed, and the form's own timer left to scan.
Public Class PlcTests

    ''' <summary>
    ''' Each test gets its own empty temp folder, and init points oMdIo there, so every later PutRec
    ''' and GetPlc in that test reads and writes only this folder's records.
    ''' </summary>
    Private Shared Function NewFolder() As String
        Dim sFolder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(sFolder)
        init(sFolder)
        Return sFolder
    End Function

    Private Shared Sub WriteOpi(ByVal iCut As Short, ByVal iStp As Short, ByVal rTar As Single)
        Dim u As utOpi
        u.iCutReqTou = iCut
        u.iStpEmgTou = iStp
        u.rTabSpdTar = rTar
        PutRec(csOpiFile, u)
    End Sub

    ''' <summary>
    ''' bPho needs at least four values: photocell i takes bPho(i - 1), because bShrPho is filled
    ''' from index 1 to 4 and index 0 stays False.
    ''' </summary>
    Private Shared Sub WriteSim(ByVal rTab As Single, ByVal rSpd As Single, ByVal rAng As Single, ByVal ParamArray bPho() As Boolean)
        Dim u As New utSim
        u.Initialize()
        u.rTabSpdMea = rTab
        u.rShrSpdMea = rSpd
        u.rShrAngMea = rAng
        For i As Integer = 1 To 4
            u.bShrPho(i) = bPho(i - 1)
        Next
        PutRec(csSimFile, u)
    End Sub

    ''' <summary>
    ''' Until the PLC has written a whole record, GetPlc hands back a zeroed record, so early reads
    ''' show 0 speeds and "FFF".
    ''' </summary>
    Private Shared Function ReadPlc() As utPlc
        Dim u As utPlc
        GetPlc(u)
        Return u
    End Function

    ''' <summary>
    ''' Takes the first letter of each valve's Boolean text, so True, False, False gives "TFF".
    ''' </summary>
    Private Shared Function Valves(ByVal u As utPlc) As String
        Return Left(CStr(u.bShrHcv001), 1) & Left(CStr(u.bShrHcv002), 1) & Left(CStr(u.bShrHcv003), 1)
    End Function

    ' Shows the form as Sub Main creates it, types the folder and presses Apply.
    Private Shared Function Connect(ByVal sFolder As String) As oFmPlc
        Dim f As New oFmPlc()
        f.Show()
        f.oTxFolder.Text = sFolder
        f.oPbApply.PerformClick()
        Return f
    End Function

    ' Lets the timer tick until bDone holds (True) or the time runs out (False).
    Private Shared Function Scan(ByVal rSeconds As Double, ByVal bDone As Func(Of Boolean)) As Boolean
        ' DoEvents lets the form's timer fire on this same thread; bDone is checked after each
        ' pump, and the short sleep keeps the loop from spinning flat out.
        Dim tEnd As DateTime = DateTime.Now.AddSeconds(rSeconds)
        Do While DateTime.Now < tEnd
            Application.DoEvents()
            If bDone() Then Return True
            Threading.Thread.Sleep(2)
        Loop
        Return False
    End Function

    ' Shows the form on a fresh folder with the shear at rest and these photocells, changes the
    ' Cut touch and scans until bStop holds; returns the valve patterns in the order the PLC
    ' record passed through them.
    Private Shared Function Cut(ByVal bStop As Func(Of oFmPlc, utPlc, Boolean), ByVal ParamArray bPho() As Boolean) As List(Of String)
        ' The Cut touch starts at 0 and only changes to 1 after the first scan has filled the
        ' labels, so the PLC sees the change.
        Dim sFolder As String = NewFolder()
        WriteOpi(0, 0, 0)
        WriteSim(0, 0, 0, bPho)
        Using f As oFmPlc = Connect(sFolder)
            Assert.True(Scan(5, Function() f.oLbCut.Text <> ""))
            ' A pattern is added only when it differs from the last one kept, so FFF, FFF, TFF,
            ' TFF, FTF is kept as FFF, TFF, FTF.
            Dim sSeen As New List(Of String) From {Valves(ReadPlc())}
            WriteOpi(1, 0, 0)
            Assert.True(Scan(40, Function()
                                     Dim u As utPlc = ReadPlc()
                                     If Valves(u) <> sSeen(sSeen.Count - 1) Then sSeen.Add(Valves(u))
                                     Return bStop(f, u)
                                 End Function))
            Return sSeen
        End Using
    End Function

    <Fact>
    Public Sub StartTitleEndsWithFileMajorRevision()
        Using f As New oFmPlc()
            f.Show()
            ' The expected title ends with the major part of the file version of the assembly that
            ' holds oFmPlc.
            Dim iMajor As Integer = Diagnostics.FileVersionInfo.GetVersionInfo(GetType(oFmPlc).Assembly.Location).FileMajorPart
            Assert.Equal("8 Inch Shear PLC - - - Rev " & iMajor, f.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ApplyStartsScanThatShowsTheRecords()
        Dim sFolder As String = NewFolder()
        WriteOpi(1, 1, 2.5!)
        WriteSim(1.25!, 0.5!, 0.05!, True, False, True, False)
        Using f As New oFmPlc()
            f.Show()
            f.oTxFolder.Text = sFolder
            ' Before Apply no scan runs, so the labels stay empty for the whole 0.3 seconds.
            Assert.False(Scan(0.3, Function() f.oLbCut.Text <> ""))
            f.oPbApply.PerformClick()
            ' The second scan shows the outputs that the first one wrote.
            Assert.True(Scan(5, Function() f.oLbTabSpdRef.Text = Str(2.5!)))
            ' The labels hold Str text, which puts a space before non-negative numbers: Str(1) is
            ' " 1".
            Assert.Equal({Str(1), Str(1), Str(2.5!)}, {f.oLbCut.Text, f.oLbStp.Text, f.oLbTar.Text})
            Assert.Equal({Str(1.25!), Str(0.5!), Str(0.05!)}, {f.oLbTabSpd.Text, f.oLbShrSpd.Text, f.oLbShrAng.Text})
            Assert.Equal({" T", " F", " T", " F"}, {f.oLbPc(1).Text, f.oLbPc(2).Text, f.oLbPc(3).Text, f.oLbPc(4).Text})
            Assert.Equal({Str(0), " F", " F", " F"}, {f.oLbShrSpdRef.Text, f.oLbHyd(1).Text, f.oLbHyd(2).Text, f.oLbHyd(3).Text})
        End Using
    End Sub

    <Fact>
    Public Sub TableSpeedFollowsTargetOnlyWhileShearRests()
        Dim sFolder As String = NewFolder()
        WriteOpi(0, 0, 2.5!)
        ' The values come in pairs on either side of a rest limit: shear speed -1.4 lets the
        ' target through and -1.6 gives 0, while shear angle 0.09 or -0.09 lets it through and
        ' -0.11 gives 0.
        WriteSim(0, -1.4!, 0.09!, False, False, False, False)
        Using f As oFmPlc = Connect(sFolder)
            Assert.True(Scan(5, Function() ReadPlc().rTabSpdRef = 2.5!))
            WriteSim(0, -1.6!, 0, False, False, False, False)
            Assert.True(Scan(5, Function() ReadPlc().rTabSpdRef = 0))
            WriteSim(0, 0, -0.09!, False, False, False, False)
            Assert.True(Scan(5, Function() ReadPlc().rTabSpdRef = 2.5!))
            WriteSim(0, 0, -0.11!, False, False, False, False)
            Assert.True(Scan(5, Function() ReadPlc().rTabSpdRef = 0))
        End Using
    End Sub

    <Fact>
    Public Sub CutRampsShearAndRunsValveScheduleToTheEnd()
        Dim rMax As Single
        Dim bLabelOn As Boolean
        ' rMax keeps the highest shear speed reference seen, and bLabelOn records whether the form
        ' ever showed valve 1 on. The stop test needs rMax > 0, so the record at rest before the
        ' cut cannot end the scan.
        Dim sSeen As List(Of String) = Cut(Function(f, u)
                                               rMax = Math.Max(rMax, u.rShrSpdRef)
                                               bLabelOn = bLabelOn Or f.oLbHyd(1).Text = " T"
                                               Return u.rShrSpdRef = 0 And Valves(u) = "FFF" And rMax > 0
                                           End Function, True, True, False, False)
        Assert.Equal({"FFF", "TFF", "FTF", "FFF"}, sSeen)
        Assert.InRange(rMax, 1.4!, 1.5!)
        Assert.True(bLabelOn)
    End Sub

    <Fact>
    Public Sub CutWithCells3And4RunsTheOtherValveSchedule()
        ' This schedule's last pattern is FTT, so the scan stops as soon as it appears.
        Dim sSeen As List(Of String) = Cut(Function(f, u) Valves(u) = "FTT", False, False, True, True)
        Assert.Equal({"FFF", "TFF", "FTT"}, sSeen)
    End Sub

    <Fact>
    Public Sub CutRequestStartsNoCutWhileTableRunsOrCellsFitNoState()
        Dim sFolder As String = NewFolder()
        WriteOpi(0, 0, 2.5!)
        WriteSim(0, 0, 0, True, True, False, False)
        Using f As oFmPlc = Connect(sFolder)
            Assert.True(Scan(5, Function() ReadPlc().rTabSpdRef = 2.5!))
            WriteOpi(1, 0, 2.5!)
            ' False here means the shear speed reference stayed 0 for the whole second: a cut
            ' request while the table target is 2.5 starts nothing.
            Assert.False(Scan(1, Function() ReadPlc().rShrSpdRef <> 0))
            WriteOpi(1, 0, 0)
            WriteSim(0, 0, 0, True, False, True, False)
            Assert.True(Scan(5, Function() ReadPlc().rTabSpdRef = 0))
            ' The Cut touch is held at 1 while the table stops, then changes to 0. With cells 1
            ' and 3 lit, neither case may move the shear or open a valve.
            WriteOpi(0, 0, 0)
            Assert.False(Scan(1, Function() ReadPlc().rShrSpdRef <> 0 Or Valves(ReadPlc()) <> "FFF"))
        End Using
    End Sub

End Class
