''' <summary>
''' Asks for a folder while the form is being built, reads every .jsk file in it with XmlSerializer,
''' and fills a grid and the parallel m_fileData array with one row per file. Entering a row shows
''' that file's rope tension maxima in the labels, using whichever of the two candidate sets (the 1
''' set or the i set) gives the larger weighted sum. getData runs from the constructor and clears
''' m_flg when there is nothing to show, and Load then closes the form. show stores the unit type
''' before the form appears and sets the unit labels afterwards, and closing always calls the notify
''' delegate.
''' </summary>
Public Class FrmMaruSansyo

    ''' <summary>
    ''' FormClosing calls this with no check, so the caller must assign it before the form can
    ''' close. That includes the immediate close in Load, or Invoke on Nothing throws
    ''' NullReferenceException.
    ''' </summary>
    Public m_delgateNotifty As Notify
    Delegate Sub Notify()

    ''' <summary>
    ''' Set by show. fileInfo shows SI values only for 0 and TALNENIX values otherwise; setLblTani labels
    ''' 1 as kgf or tf and the rest as kN.
    ''' </summary>
    Dim m_unitType As Integer = -1
    ''' <summary>
    ''' getData sets this to False when no folder is chosen or the folder has no .jsk files, and
    ''' Load then closes the form before centring it.
    ''' </summary>
    Dim m_flg As Boolean = True

    ''' <summary>
    ''' One entry per grid row. Each rope has two candidate maxima (the 1 and i sets), taken from
    ''' result row 0 for SI and row 1 for TALNENIX.
    ''' </summary>
    Public Structure fileData
        Dim Ts1Max_SI As Double
        Dim Ts1Max_TALNENIX As Double
        Dim TsiMax_SI As Double
        Dim TsiMax_TALNENIX As Double
        Dim Te1Max_SI As Double
        Dim Te1Max_TALNENIX As Double
        Dim TeiMax_SI As Double
        Dim TeiMax_TALNENIX As Double
        Dim Tf1Max_SI As Double
        Dim Tf1Max_TALNENIX As Double
        Dim TfiMax_SI As Double
        Dim TfiMax_TALNENIX As Double
    End Structure
    ''' <summary>
    ''' Indexed by grid row. An entry for a file that failed to load is left at its default zeros.
    ''' </summary>
    Dim m_fileData() As fileData

    Sub New()
        InitializeComponent()
        Me.Icon = My.Resources.icon
        ' The folder dialog and all file reading happen here, so they run when the form is
        ' constructed, before show is called.
        Me.getData()
    End Sub

    Private Sub FrmMaruSansyo_FormClosing(ByVal sender As Object, _
                                          ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.m_delgateNotifty.Invoke()
    End Sub

    Private Sub FrmMaruSansyo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Me.m_flg = False Then
            Me.Close()
            Exit Sub
        End If
        Me.CenterToScreen()
    End Sub

    Private Sub getData()

        Dim folder As String = String.Empty
        ' An empty result is treated as a cancelled choice.
        folder = junkan.Module1.selectFolder("「ワイヤ及び離隔検討」を行った際、検討結果の画面で" & vbCrLf & _
                       "入力・結果データ（JSK）を保存したフォルダを選択してください。")
        If folder = String.Empty Then
            m_flg = False
            Exit Sub
        End If

        ' Only the chosen folder is searched, not its subfolders.
        Dim files() As String = IO.Directory.GetFiles(folder, "*.jsk", IO.SearchOption.TopDirectoryOnly)
        If files.Length <= 0 Then
            Gslsn08.Win.Forms.MessageBoxCust.Show("このフォルダには、循環式索道の参照ファイルがありません。", _
                                               "参照ファイルなし", _
                                               MessageBoxButtons.OK, _
                                               MessageBoxIcon.Hand)
            m_flg = False
            Exit Sub
        End If

        ' The grid row count and the array length are set together, so grid row ii always matches
        ' m_fileData(ii).
        Me.fileView.RowCount = files.Length
        Array.Resize(Me.m_fileData, files.Length)
        For ii As Integer = 0 To files.Length - 1
            Try
                Dim serialize As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(GetType(DataSetJunkan))
                Dim fs As System.IO.FileStream = New System.IO.FileStream(files(ii), System.IO.FileMode.Open, System.IO.FileAccess.Read)
                Dim ds As DataSetJunkan
                ' The Finally block closes the stream even when Deserialize throws. That exception
                ' then reaches the outer Catch and marks the row as broken.
                Try
                    ds = serialize.Deserialize(fs)
                Finally
                    fs.Close()
                End Try

                With Me.fileView
                    .Item(0, ii).Value = System.IO.Path.GetFileName(files(ii))
                    ' Each file must have RikakuInput row 0 and at least two rows in WireKekaSyu,
                    ' WireKekaFuku and WireKekaEi. A missing row throws and is handled as a broken
                    ' file.
                    .Item(1, ii).Value = ds.RikakuInput(0).Name
                    With Me.m_fileData(ii)
                        .Ts1Max_SI = ds.WireKekaSyu(0).Tmax1_s
                        .TsiMax_SI = ds.WireKekaSyu(0).Tmaxi_s
                        .Tf1Max_SI = ds.WireKekaFuku(0).Tmax1_f
                        .TfiMax_SI = ds.WireKekaFuku(0).Tmaxi_f
                        .Te1Max_SI = ds.WireKekaEi(0).Tmax1_e
                        .TeiMax_SI = ds.WireKekaEi(0).Tmaxi_e
                        .Ts1Max_TALNENIX = ds.WireKekaSyu(1).Tmax1_s
                        .TsiMax_TALNENIX = ds.WireKekaSyu(1).Tmaxi_s
                        .Tf1Max_TALNENIX = ds.WireKekaFuku(1).Tmax1_f
                        .TfiMax_TALNENIX = ds.WireKekaFuku(1).Tmaxi_f
                        .Te1Max_TALNENIX = ds.WireKekaEi(1).Tmax1_e
                        .TeiMax_TALNENIX = ds.WireKekaEi(1).Tmaxi_e
                    End With
                End With
            Catch ex As Exception
                ' The row still gets its file name, so RowEnter does not skip it. With all maxima
                ' at zero, Sum1 equals Sum2 and the i set is shown as 0.0.
                With Me.fileView
                    .Item(0, ii).Value = System.IO.Path.GetFileName(files(ii))
                    .Item(1, ii).Value = "ファイルが壊れています。"
                End With
            End Try
        Next ii

    End Sub

    Public Sub show(ByVal owner As IWin32Window, ByVal unitType As Integer)
        ' This is stored before MyBase.Show so that it is already set when the form loads.
        Me.m_unitType = unitType
        MyBase.Show(owner)
        ' The labels are set after Show because setLblTani checks Me.Owner, which is assigned by
        ' Show(owner).
        Me.setLblTani()
    End Sub
    Private Sub Menu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMenu.Click
        Dim btn As Button = CType(sender, Button)
        ' Dispatches on the button name. Only btnMenu is handled, and it closes the form, which
        ' triggers the notify delegate.
        Select Case btn.Name
            Case "btnMenu"
                Me.Close()
        End Select
    End Sub
    Private Sub setLblTani()
        ' The tf labels match fileInfo, which divides TALNENIX values by 1000 when the owner is
        ' FrmConc.
        If Me.m_unitType = TALNENIX Then
            If TypeOf Me.Owner Is FrmConc Then
                Me.lblTani1.Text = "[tf]"
                Me.lblTani2.Text = "[tf]"
                Me.lblTani3.Text = "[tf]"
                Me.lblTani4.Text = "[tf]"
            Else
                Me.lblTani1.Text = "[kgf]"
                Me.lblTani2.Text = "[kgf]"
                Me.lblTani3.Text = "[kgf]"
                Me.lblTani4.Text = "[kgf]"
            End If
        Else
            Me.lblTani1.Text = "[kN]"
            Me.lblTani2.Text = "[kN]"
            Me.lblTani3.Text = "[kN]"
            Me.lblTani4.Text = "[kN]"
        End If
    End Sub

    Private Sub fileView_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
     Handles fileView.RowEnter
        Dim ii As Integer = e.RowIndex
        ' Rows never filled have no file name and are skipped. Every filled row, including a
        ' broken one, sets both cells 0 and 1, so the ToString calls below have values.
        If Me.fileView.Rows(ii).Cells(0).Value Is Nothing Then
            Exit Sub
        End If
        Me.lblFile.Text = Me.fileView.Rows(ii).Cells(0).Value.ToString
        Me.lblsakuName.Text = Me.fileView.Rows(ii).Cells(1).Value.ToString

        Me.fileInfo(ii)
    End Sub
    ''' <summary>
    ''' Each sum adds the s and f maxima to twice the e maximum. For example, Ts1=10, Tf1=5 and
    ''' Te1=3 give Sum1=21, while Tsi=9, Tfi=6 and Tei=4 give Sum2=23. So the i set is shown with a
    ''' total of 23.0.
    ''' </summary>
    Private Sub fileInfo(ByVal RowIndex As Integer)
        Dim Sum1 As Double
        Dim Sum2 As Double
        Dim ii As Integer = RowIndex
        ' Only an exact match with SI uses the SI fields. Any other value, including the initial
        ' -1, uses the TALNENIX fields.
        If Me.m_unitType = SI Then
            Sum1 = Me.m_fileData(ii).Ts1Max_SI + Me.m_fileData(ii).Tf1Max_SI + Me.m_fileData(ii).Te1Max_SI * 2
            Sum2 = Me.m_fileData(ii).TsiMax_SI + Me.m_fileData(ii).TfiMax_SI + Me.m_fileData(ii).TeiMax_SI * 2
        Else
            Sum1 = Me.m_fileData(ii).Ts1Max_TALNENIX + Me.m_fileData(ii).Tf1Max_TALNENIX + Me.m_fileData(ii).Te1Max_TALNENIX * 2
            Sum2 = Me.m_fileData(ii).TsiMax_TALNENIX + Me.m_fileData(ii).TfiMax_TALNENIX + Me.m_fileData(ii).TeiMax_TALNENIX * 2
        End If
        Dim r_Index As Integer = RowIndex
        If Me.m_unitType = SI Then
            ' The comparison is strict, so a tie shows the i set.
            If Sum1 > Sum2 Then
                Me.lblTsmax.Text = Format(Me.m_fileData(r_Index).Ts1Max_SI, "0.0")
                Me.lblTomax.Text = Format(Me.m_fileData(r_Index).Tf1Max_SI, "0.0")
                Me.lblTmmax.Text = Format(Me.m_fileData(r_Index).Te1Max_SI, "0.0")
                Me.lblKaju.Text = Format(Sum1, "0.0")
            Else
                Me.lblTsmax.Text = Format(Me.m_fileData(r_Index).TsiMax_SI, "0.0")
                Me.lblTomax.Text = Format(Me.m_fileData(r_Index).TfiMax_SI, "0.0")
                Me.lblTmmax.Text = Format(Me.m_fileData(r_Index).TeiMax_SI, "0.0")
                Me.lblKaju.Text = Format(Sum2, "0.0")
            End If
        Else
            If Sum1 > Sum2 Then
                If TypeOf Me.Owner Is FrmConc Then
                    ' Under FrmConc the TALNENIX values are divided by 1000 to get tf, so 2500 kgf
                    ' shows as 2.50.
                    Me.lblTsmax.Text = Format(Me.m_fileData(r_Index).Ts1Max_TALNENIX / 1000, "0.00")
                    Me.lblTomax.Text = Format(Me.m_fileData(r_Index).Tf1Max_TALNENIX / 1000, "0.00")
                    Me.lblTmmax.Text = Format(Me.m_fileData(r_Index).Te1Max_TALNENIX / 1000, "0.00")
                    Me.lblKaju.Text = Format(Sum1 / 1000, "0.00")
                Else
                    ' Without a FrmConc owner, the TALNENIX values are shown as stored, with one
                    ' decimal place, to match the kgf labels.
                    Me.lblTsmax.Text = Format(Me.m_fileData(r_Index).Ts1Max_TALNENIX, "0.0")
                    Me.lblTomax.Text = Format(Me.m_fileData(r_Index).Tf1Max_TALNENIX, "0.0")
                    Me.lblTmmax.Text = Format(Me.m_fileData(r_Index).Te1Max_TALNENIX, "0.0")
                    Me.lblKaju.Text = Format(Sum1, "0.0")
                End If
            Else
                ' This branch mirrors the one above for the i set, with the same tf conversion and
                ' two-decimal format.
                If TypeOf Me.Owner Is FrmConc Then
                    Me.lblTsmax.Text = Format(Me.m_fileData(r_Index).TsiMax_TALNENIX / 1000, "0.00")
                    Me.lblTomax.Text = Format(Me.m_fileData(r_Index).TfiMax_TALNENIX / 1000, "0.00")
                    Me.lblTmmax.Text = Format(Me.m_fileData(r_Index).TeiMax_TALNENIX / 1000, "0.00")
                    Me.lblKaju.Text = Format(Sum2 / 1000, "0.00")
                Else
                    Me.lblTsmax.Text = Format(Me.m_fileData(r_Index).TsiMax_TALNENIX, "0.0")
                    Me.lblTomax.Text = Format(Me.m_fileData(r_Index).TfiMax_TALNENIX, "0.0")
                    Me.lblTmmax.Text = Format(Me.m_fileData(r_Index).TeiMax_TALNENIX, "0.0")
                    Me.lblKaju.Text = Format(Sum2, "0.0")
                End If
            End If
        End If
    End Sub
End Class
