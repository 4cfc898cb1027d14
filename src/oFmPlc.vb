' Windows form acting as a shear PLC that runs its control loop from the timer oTm. Apply calls
' init with the folder text and starts the timer. Each tick reads operator state with GetOpi,
' simulator state with GetSim and PLC state with GetPlc, then shows them in labels. It then runs
' smControl and writes the PLC record back with SetPlc. The cut state, acceleration step and tick
' period live in fields, and the shear angle lives in a static inside smControl, so each tick
' continues from the last one.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class oFmPlc
	Inherits System.Windows.Forms.Form

    Private Shared m_vb6FormDefInstance As oFmPlc
    Private Shared m_InitializingDefInstance As Boolean

	Dim umOpi As utOpi
    Dim umOpiOld As utOpi
    Dim umSim As utSim
    Dim umPlc As utPlc

    Const pi As Single = 3.14159
    Dim imCutState As Short
    Dim rmTic As Single ' Time interval [s]
    Dim rmShrAcc As Single

    <STAThread()> Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New oFmPlc())
    End Sub

    Public Sub New()
        MyBase.New()
        ' An instance becomes the shared default only when DefInstance is building it or when this
        ' form is the entry point's type; later instances leave the default alone.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        umSim.Initialize()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Public Shared Property DefInstance() As oFmPlc
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New oFmPlc()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As oFmPlc)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    ''' <summary>
    ''' UBound above zero means at least two processes share this name, so this copy closes and
    ''' ends; otherwise the title gets the file's major version number.
    ''' </summary>
    Private Sub oFmPlc_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        'Initialize

        If UBound(Diagnostics.Process.GetProcessesByName(Diagnostics.Process.GetCurrentProcess.ProcessName)) > 0 Then
            MsgBox("The 8 inch shear PLC is already running.")
            Me.Close()
            End
        End If

        Me.Text = Me.Text & " - - - " & "Rev " & _
                  VB6.Format(Diagnostics.FileVersionInfo.GetVersionInfo(Reflection.Assembly.GetExecutingAssembly().Location).FileMajorPart, "0")

    End Sub
    Private Sub oPbApply_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles oPbApply.Click
        'Apply Button

        init(oTxFolder.Text)
        ' The timer is enabled only after init, so no tick runs before it.
        oTm.Enabled = True

    End Sub
    Private Sub oTm_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles oTm.Tick
        Dim iLp As Short
        ' iInit is a Short, so Not 0 is -1 and the block runs only on the first tick; smInit
        ' therefore reads oTm.Interval just once.
        Static iInit As Short
        With Me

            ' Sync with model (Mdl) and Simulator (Sim)

            ' Get Program state (Opi)
            If Not iInit Then
                GetOpi(umOpi)
                smInit()
                iInit = True
            End If

            ' Keeping the previous reading lets smControl act only when iCutReqTou changes, not
            ' while it holds a value.
            umOpiOld = umOpi
            GetOpi(umOpi)

            ' Set operator interface and local variables
            .oLbCut.Text = Str(umOpi.iCutReqTou)
            .oLbStp.Text = Str(umOpi.iStpEmgTou)
            .oLbTar.Text = Str(umOpi.rTabSpdTar)

            ' Get Present state (Sim)
            GetSim(umSim)

            ' Display present state (Sim)
            .oLbTabSpd.Text = Str(umSim.rTabSpdMea)
            .oLbShrSpd.Text = Str(umSim.rShrSpdMea)
            .oLbShrAng.Text = Str(umSim.rShrAngMea)
            For iLp = 1 To 4
                ' Left of the formatted Boolean shows a single letter, T or F, for each of photo
                ' flags 1 to 4.
                .oLbPc(iLp).Text = " " & Strings.Left(VB6.Format(umSim.bShrPho(iLp)), 1)
            Next

            ' Get Present state (Plc)
            GetPlc(umPlc)

            ' Display present state (Plc)
            .oLbTabSpdRef.Text = Str(umPlc.rTabSpdRef)
            .oLbShrSpdRef.Text = Str(umPlc.rShrSpdRef)
            .oLbHyd(1).Text = " " & Strings.Left(VB6.Format(umPlc.bShrHcv001), 1)
            .oLbHyd(2).Text = " " & Strings.Left(VB6.Format(umPlc.bShrHcv002), 1)
            .oLbHyd(3).Text = " " & Strings.Left(VB6.Format(umPlc.bShrHcv003), 1)

            ' Apply control law
            smControl()

            ' Set outputs
            SetPlc(umPlc)

        End With
    End Sub
    Private Sub smControl()
        Static rsAng As Single
        '-----------------------------------------------------

        ' PLC control law

        'Table speed
        If (Math.Abs(umSim.rShrAngMea) < 0.1 And _
            Math.Abs(umSim.rShrSpdMea) < 1.5) Then
            ' The target table speed passes through only while the shear angle and speed read near
            ' zero; otherwise the reference is forced to 0.
            umPlc.rTabSpdRef = umOpi.rTabSpdTar
        Else
            umPlc.rTabSpdRef = 0
        End If

        ' Compute cut state change
        If umOpi.iCutReqTou <> umOpiOld.iCutReqTou Then
            If Math.Abs(umPlc.rTabSpdRef) < 0.5 Then

                ' A new cut state is chosen only on a change in the cut request while the table
                ' reference is under 0.5; for example, flags T,T,F,F give state 1, and any
                ' unlisted mix gives 0.
                If umSim.bShrPho(1) And umSim.bShrPho(2) And _
                    Not umSim.bShrPho(3) And Not umSim.bShrPho(4) Then
                    imCutState = 1
                ElseIf Not umSim.bShrPho(1) And Not umSim.bShrPho(2) And _
                    umSim.bShrPho(3) And umSim.bShrPho(4) Then
                    imCutState = 2
                ElseIf umSim.bShrPho(1) And umSim.bShrPho(2) And _
                    umSim.bShrPho(3) And umSim.bShrPho(4) Then
                    imCutState = 3
                ElseIf Not umSim.bShrPho(1) And Not umSim.bShrPho(2) And _
                    Not umSim.bShrPho(3) And Not umSim.bShrPho(4) Then
                    imCutState = 4
                Else
                    imCutState = 0
                End If
            End If
        End If

        If imCutState > 0 Then
            ' Trapezoidal profile
            If rsAng < pi Then
                umPlc.rShrSpdRef = umPlc.rShrSpdRef + rmShrAcc
            Else
                umPlc.rShrSpdRef = umPlc.rShrSpdRef - rmShrAcc
            End If

            ' The run ends when the ramp falls to zero or the angle passes 2 pi, resetting the
            ' state, angle and reference together.
            If umPlc.rShrSpdRef <= 0 Or rsAng > 2 * pi Then
                imCutState = 0
                rsAng = 0
                umPlc.rShrSpdRef = 0
            End If

        Else

            rsAng = 0
            umPlc.rShrSpdRef = 0

        End If

        ' Integration step
        rsAng = rsAng + umPlc.rShrSpdRef * rmTic

        If imCutState = 1 Or imCutState = 3 Or _
           imCutState = 4 Then
            ' In states 1, 3 and 4, valve 001 is on within 1.6 of pi, and valve 002 is on past pi
            ' + 1.6.
            umPlc.bShrHcv001 = rsAng > pi - 1.6 And rsAng < pi + 1.6
            umPlc.bShrHcv002 = rsAng > pi + 1.6
            umPlc.bShrHcv003 = False

        ElseIf imCutState = 2 Then

            ' State 2 uses a 2.5 window around pi instead.
            umPlc.bShrHcv001 = rsAng < pi - 2.5
            umPlc.bShrHcv002 = rsAng > pi - 2.5
            umPlc.bShrHcv003 = rsAng > pi - 2.5 And rsAng < pi + 2.5

        Else
            umPlc.bShrHcv001 = False
            umPlc.bShrHcv002 = False
            umPlc.bShrHcv003 = False
        End If

    End Sub
    Private Sub smInit()
        Const mcRateSlow As Single = 6.1
        Dim rlAcc As Single

        ' For example, a 100 ms interval gives rmTic 0.1, rlAcc about 2.06, and rmShrAcc about
        ' 2.06 / 61 ≈ 0.034 per tick.
        rmTic = oTm.Interval / 1000
        rlAcc = 4.0 * pi / mcRateSlow
        rmShrAcc = rlAcc / (mcRateSlow / rmTic)

    End Sub
End Class
