' Lets the user pick which finished calculation results (wire, shityu or both) to print and in
' which unit, then opens a Viewer dialog with the matching report type. On load, checkCalcFin
' reads completion flags from modPrint and disables the checkbox of each unfinished calculation.
' If neither item is available, the form closes. The Print button checks the unit and item
' choices, shows the viewer modally and closes the form once the viewer returns.
Imports Gslsn08.Sys.FormControl
Imports Gslsn08.cmfGslsn08
Imports junkan.modPrint

Public Class FrmAllPrint
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.Icon = My.Resources.icon
        ' TALNENIX is preselected, so the user always has a unit chosen and checkRadio returns -1 only
        ' if code clears both buttons.
        Me.rdoKgf.Checked = True
    End Sub

    Private Sub FrmAllPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs before the form is shown; setting Opacity to 0 keeps the form from appearing while
        ' the message is up and the form closes.
        If checkCalcFin() = False Then
            Me.Opacity = 0
            PLCMessage.S017EndlessT.MSG_ALLPRINT_NOTCALC()
            Me.Close()
        Else
            CenterPosition(Me)
        End If

    End Sub

    Private Sub btnPrintOrPre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click, btnPre.Click
        ' Dispatch is by control Name, so renaming either button makes its click do nothing.
        Dim btnName As String = CType(sender, System.Windows.Forms.Button).Name

        Select Case btnName

            Case "btnPrint"
                ' startPrint returns False on any failed check, which leaves the form open so the
                ' user can correct the choice.
                If startPrint() Then Me.Close()
            Case "btnPre"
                Me.Close()
        End Select

    End Sub
    Private Function startPrint() As Boolean
        ' A Static local keeps its value between calls on this form instance. It blocks a second
        ' viewer while one is open and is reset after showDialog returns.
        Static viewerOpen As Integer = 0
        Dim result As Boolean = True

        If viewerOpen = 1 Then
            Return False
        End If

        ' 1 is TALNENIX (kgf), 0 is SI (kN), -1 means neither button is checked.
        Dim unit As Integer = checkRadio()
        If unit = -1 Then
            PLCMessage.S017EndlessT.MSG_ALLPRINT_NOTUNIT()
            Return False
        End If


        If checkPrintItem() = False Then
            PLCMessage.S017EndlessT.MSG_ALLPRINT_NOTITEM()

            Return False
        End If


        viewerOpen = 1
        Using vw As Viewer = New Viewer()

            ' Checking both boxes gives the combined report. In each branch, rdoKn selects the SI
            ' variant and anything else selects the TALNENIX variant.
            If Me.chkShityu.Checked = True AndAlso Me.chkWire.Checked = True Then
                If rdoKn.Checked = True Then

                    vw.setRptType(Viewer.RPT_TYPE.WIIRE_SHITYU_SI)
                Else

                    vw.setRptType(Viewer.RPT_TYPE.WIRE_SHITYU_TALNENIX)
                End If

            ElseIf Me.chkWire.Checked Then
                If rdoKn.Checked = True Then

                    vw.setRptType(Viewer.RPT_TYPE.WIRE_SI)
                Else

                    vw.setRptType(Viewer.RPT_TYPE.WIRE_TALNENIX)
                End If
            ElseIf Me.chkShityu.Checked Then
                If rdoKn.Checked = True Then

                    vw.setRptType(Viewer.RPT_TYPE.SHITYU_SI)
                Else

                    vw.setRptType(Viewer.RPT_TYPE.SHITYU_TALNENIX)
                End If
            End If

            ' The call is modal, so execution resumes here only after the viewer closes. The Using
            ' block then disposes the viewer.
            vw.showDialog(Me)

        End Using

        viewerOpen = 0
        If Not result Then
            result = False
        End If
        Return result
    End Function

    Private Function checkRadio() As Integer

        ' rdoKgf is tested first, so it wins if both buttons are somehow checked.
        If Me.rdoKgf.Checked = True Then
            Return TALNENIX

        ElseIf Me.rdoKn.Checked = True Then
            Return SI

        Else
            Return -1

        End If
    End Function

    Private Function checkPrintItem() As Boolean
        If Me.chkWire.Checked OrElse Me.chkShityu.Checked Then
            Return True
        End If

        Return False
    End Function

    Private Function checkCalcFin() As Boolean
        Dim result As Boolean = True

        ' chkWire is only ever disabled here, never re-enabled, while chkShityu is set either way
        ' from its flag.
        If PINF_getCalcFin(calcType.WIRE) = False Then
            Me.chkWire.Enabled = False
        End If

        If PINF_getCalcFin(calcType.SHITU) = False Then
            Me.chkShityu.Enabled = False

        ElseIf PINF_getCalcFin(calcType.SHITU) = True Then
            Me.chkShityu.Enabled = True

        End If

        ' Example: if wire is unfinished and shityu is finished, chkShityu stays enabled, so the
        ' form opens with only that item selectable.
        If Me.chkWire.Enabled = False AndAlso Me.chkShityu.Enabled = False Then
            result = False

        End If

        Return result
    End Function

End Class
