Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Serialization
Imports Gslsn08.Win.Forms

Module ModKansuu

    ''' <summary>
    ''' Process-wide DataSet that every save method in this module writes out; CalFileImport
    ''' replaces the whole object with the one it reads back.
    ''' </summary>
    Public DS As New DataSet
    ''' <summary>IPアドレス</summary>
    Public ipBox As String

    '単位変換のタイプ
    Enum TaniTrans_Type
        ''' <summary>
        ''' Each A_To_B member has a matching B_To_A member, and both TaniTrans overloads handle
        ''' every member.
        ''' </summary>
        kgf_To_N
        kgf_To_kN
        tf_To_kN
        kgfcm_To_Nmm
        kgfcm_To_Nm
        kgf_cm2_To_N_mm2

        kgf_cm3_To_N_mm3

        kgfcm_To_kNm
        kgf_cm2_To_kN_m2
        kgf_cm3_To_kN_m3

        N_To_kgf
        kN_To_kgf
        kN_To_tf
        Nmm_To_kgfcm
        Nm_To_kgfcm
        N_mm2_To_kgf_cm2

        N_mm3_To_kgf_cm3

        kNm_To_kgfcm
        kN_m2_To_kgf_cm2
        kN_m3_To_kgf_cm3

    End Enum
    ''' <summary>単位変換</summary>
    Public Function TaniTrans(ByVal value As Decimal, ByVal type As TaniTrans_Type) As Decimal

        ' Starts at 0, so a type value that matches no Case is returned as 0.
        Dim ans As Decimal = 0.0

        ' The multiplier from N to kgf, so dividing by it multiplies by about 9.80665. For
        ' example, kgf_To_N turns 1 into about 9.80665, and kgf_To_kN then scales that by 0.001 to
        ' about 0.00980665.
        Dim kgf_TO_N As Decimal = 0.101971621D

        ' The first group of cases divides by the constant to go from kgf-based units to N-based
        ' units. The second group multiplies by it to go back. The extra factor on each line
        ' converts between cm, mm and m, or between the unit and its kilo form.
        Select Case type
            Case TaniTrans_Type.kgf_To_N
                ans = value / kgf_TO_N
            Case TaniTrans_Type.kgf_To_kN
                ans = (value / kgf_TO_N) * 0.001D
            Case TaniTrans_Type.tf_To_kN
                ans = value / kgf_TO_N
            Case TaniTrans_Type.kgfcm_To_Nmm
                ans = value / kgf_TO_N * 10
            Case TaniTrans_Type.kgfcm_To_Nm
                ans = (value / kgf_TO_N) * 0.01D
            Case TaniTrans_Type.kgf_cm2_To_N_mm2
                ans = (value / kgf_TO_N) * 0.01D
            Case TaniTrans_Type.kgf_cm3_To_N_mm3
                ans = (value / kgf_TO_N) * 0.001D

            Case TaniTrans_Type.kgfcm_To_kNm
                ans = (value / kgf_TO_N) * 0.00001D
            Case TaniTrans_Type.kgf_cm2_To_kN_m2
                ans = (value / kgf_TO_N) * 10
            Case TaniTrans_Type.kgf_cm3_To_kN_m3
                ans = (value / kgf_TO_N) * 1000

            ' Reverse direction. For example, 10 N becomes 1.01971621 kgf, and Nmm_To_kgfcm
            ' divides that by 10 again.
            Case TaniTrans_Type.N_To_kgf
                ans = value * kgf_TO_N
            Case TaniTrans_Type.kN_To_kgf
                ans = value * kgf_TO_N * 1000
            Case TaniTrans_Type.kN_To_tf
                ans = value * kgf_TO_N
            Case TaniTrans_Type.Nmm_To_kgfcm
                ans = value * kgf_TO_N / 10
            Case TaniTrans_Type.Nm_To_kgfcm
                ans = value * kgf_TO_N / 0.01D
            Case TaniTrans_Type.N_mm2_To_kgf_cm2
                ans = value * kgf_TO_N / 0.01D
            Case TaniTrans_Type.N_mm3_To_kgf_cm3
                ans = value * kgf_TO_N / 0.001D

            Case TaniTrans_Type.kNm_To_kgfcm
                ans = value * kgf_TO_N / 0.00001D
            Case TaniTrans_Type.kN_m2_To_kgf_cm2
                ans = value * kgf_TO_N / 10
            Case TaniTrans_Type.kN_m3_To_kgf_cm3
                ans = value * kgf_TO_N / 1000

        End Select

        Return ans

    End Function

    ''' <summary>単位変換</summary>
    Public Function TaniTrans(ByVal value As Decimal, ByVal type As TaniTrans_Type, ByVal decPoint As Integer) As Decimal

        ' This is the same table as the two-argument overload with rounding added afterwards, so
        ' any factor changed in one overload has to be changed in the other too.
        Dim kgf_TO_N As Decimal = 0.101971621D
        Dim ans As Decimal = 0.0

        Select Case type
            Case TaniTrans_Type.kgf_To_N
                ans = value / kgf_TO_N
            Case TaniTrans_Type.kgf_To_kN
                ans = (value / kgf_TO_N) * 0.001D
            Case TaniTrans_Type.tf_To_kN
                ans = value / kgf_TO_N
            Case TaniTrans_Type.kgfcm_To_Nmm
                ans = value / kgf_TO_N * 10
            Case TaniTrans_Type.kgfcm_To_Nm
                ans = (value / kgf_TO_N) * 0.01D
            Case TaniTrans_Type.kgf_cm2_To_N_mm2
                ans = (value / kgf_TO_N) * 0.01D
            Case TaniTrans_Type.kgf_cm3_To_N_mm3
                ans = (value / kgf_TO_N) * 0.001D

            Case TaniTrans_Type.kgfcm_To_kNm
                ans = (value / kgf_TO_N) * 0.00001D
            Case TaniTrans_Type.kgf_cm2_To_kN_m2
                ans = (value / kgf_TO_N) * 10
            Case TaniTrans_Type.kgf_cm3_To_kN_m3
                ans = (value / kgf_TO_N) * 1000

            Case TaniTrans_Type.N_To_kgf
                ans = value * kgf_TO_N
            Case TaniTrans_Type.kN_To_kgf
                ans = value * kgf_TO_N * 1000
            Case TaniTrans_Type.kN_To_tf
                ans = value * kgf_TO_N
            Case TaniTrans_Type.Nmm_To_kgfcm
                ans = value * kgf_TO_N / 10
            Case TaniTrans_Type.Nm_To_kgfcm
                ans = value * kgf_TO_N / 0.01D
            Case TaniTrans_Type.N_mm2_To_kgf_cm2
                ans = value * kgf_TO_N / 0.01D
            Case TaniTrans_Type.N_mm3_To_kgf_cm3
                ans = value * kgf_TO_N / 0.001D

            Case TaniTrans_Type.kNm_To_kgfcm
                ans = value * kgf_TO_N / 0.00001D
            Case TaniTrans_Type.kN_m2_To_kgf_cm2
                ans = value * kgf_TO_N / 10
            Case TaniTrans_Type.kN_m3_To_kgf_cm3
                ans = value * kgf_TO_N / 1000

        End Select

        ' For example, decPoint 2 gives 100. A decPoint above 28 makes the power exceed Decimal's
        ' range, so Convert.ToDecimal throws.
        Dim Decpon As Decimal = Convert.ToDecimal(Math.Pow(10, decPoint))

        ' Rounds half away from zero. For example, 9.80665 at 2 digits gives 980.665 + 0.5 =
        ' 981.165, floored to 981, which is 9.81. For -9.80665, ceiling(-981.165) = -981, which is
        ' -9.81. Zero takes the Else branch, where ceiling(-0.5) = 0.
        If ans > 0 Then
            ans = Math.Floor((ans * Decpon) + 0.5D) / Decpon
        Else
            ans = Math.Ceiling((ans * Decpon) - 0.5D) / Decpon
        End If

        Return ans

    End Function

    ''' <summary>切り捨て</summary>
    Public Function ToRoundDown(ByVal value As Decimal, ByVal DecPoint As Integer) As Double

        Dim ans As Decimal = 0.0
        ' This uses the same half-away-from-zero arithmetic as the rounding overload of TaniTrans.
        ' For example, 1.25 at 1 digit gives 1.3 and -1.25 gives -1.3, so values are not cut
        ' toward zero.
        Dim Decpon As Decimal = Convert.ToDecimal(Math.Pow(10, DecPoint))

        If value > 0 Then
            ans = Math.Floor((value * Decpon) + 0.5D) / Decpon
        Else
            ans = Math.Ceiling((value * Decpon) - 0.5D) / Decpon
        End If

        Return Convert.ToDouble(ans)

    End Function


    ''' <summary>保存するデータファイルのパスを返す</summary>
    Public Function DataSaveDialog() As String

        ' Returns "" when the dialog is cancelled. Both save methods test for "" and stop without
        ' writing anything.
        Dim RET_fileName As String

        '結果保存（取込）
        Dim sfd As New SaveFileDialog

        ' When the user types a name without an extension, the dialog appends ".cal".
        sfd.AddExtension = True
        sfd.DefaultExt = "cal"
        sfd.FileName = ".cal"
        sfd.InitialDirectory = "C:\"
        sfd.Filter = "CALファイル(*.cal)|*.cal;*.cal"
        sfd.FilterIndex = 0
        sfd.Title = "保存先のファイルを選択してください"
        ' Restores the process's current directory after the dialog closes, so choosing a folder
        ' here does not change relative paths elsewhere.
        sfd.RestoreDirectory = True
        ' The user confirms before an existing file is picked, which matters because
        ' CalResultFileSave opens the file with FileMode.Create and truncates it.
        sfd.OverwritePrompt = True
        sfd.CheckPathExists = True
        If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
            Console.WriteLine(sfd.FileName)
            RET_fileName = sfd.FileName
        Else
            RET_fileName = ""
        End If

        Return RET_fileName

    End Function

    ''' <summary>インポートするファイルのパス</summary>
    Public Function DataImportDialog() As String

        ' Mirrors DataSaveDialog for opening. A cancel returns "", which CalFileImport answers
        ' with False.
        Dim ofd As New OpenFileDialog
        '結果読込（取込）
        Dim RET_FileName As String
        ofd.FileName = ".cal"
        ofd.InitialDirectory = "C:\"
        ofd.Filter = "CALファイル(*.cal)|*.cal;*.cal"
        ofd.FilterIndex = 0
        ofd.Title = "取り込みたいファイルを選択してください"
        ofd.RestoreDirectory = True
        ofd.CheckPathExists = True
        If ofd.ShowDialog = Windows.Forms.DialogResult.OK Then
            Console.WriteLine(ofd.FileName)
            RET_FileName = ofd.FileName
        Else
            RET_FileName = ""
        End If

        Return RET_FileName

    End Function

    ''' <summary>全てのデータを保存</summary>
    Public Sub CalResultbaiFileSave()

        ' Writes DS as XML. CalFileImport reads only the BinaryFormatter form that
        ' CalResultFileSave writes.
        Dim xmlsr As New XmlSerializer(GetType(DataSet))
        Dim RET_fileName As String

        RET_fileName = DataSaveDialog()
        If RET_fileName = "" Then Exit Sub

        Dim writer As New StreamWriter(RET_fileName)
        xmlsr.Serialize(writer, DS)
        writer.Close()

    End Sub


    ''' <summary>フォルダーを選択する</summary>
    Public Function FolderDataImport() As String

        ' The last folder the user chose is kept in My.Settings.FolderPass between runs.
        Dim fbd As New FolderBrowserDialog

        fbd.ShowNewFolderButton = False

        'フォルダが何も入っていない場合、デスクトップにフォーカスがある状態
        If My.Settings.FolderPass = "" Then
            ' With no saved folder the browser starts at the desktop; otherwise it preselects the
            ' saved path.
            fbd.RootFolder = Environment.SpecialFolder.Desktop
        Else
            fbd.SelectedPath = My.Settings.FolderPass
        End If


        'フォルダ指定の説明欄
        fbd.Description = "「ワイヤ及び離隔検討」を行った際、検討結果の画面で" & Environment.NewLine
        fbd.Description &= "入力・結果データ（ENTファイル）を保存したフォルダを選択して下さい。" & Environment.NewLine

        'フォルダ選択のダイアログを表示
        If fbd.ShowDialog() = DialogResult.OK Then
            ' The setting changes only on OK. A cancel returns "" and leaves the previous folder
            ' stored.
            My.Settings.FolderPass = fbd.SelectedPath
            My.Settings.Save()
            Return fbd.SelectedPath
        Else
            Return ""
        End If

    End Function


    ''' <summary>全てのデータを保存</summary>
    Public Sub CalResultFileSave()
        ' フォーマッタを作成する
        Dim filePath As String = ""
        ' Writes DS in binary form, which is the format CalFileImport reads back.
        Dim binaryFormatter As New BinaryFormatter
        filePath = DataSaveDialog()
        If filePath = "" Then
            Exit Sub
        End If

        ' ファイルストリームを作る
        Using fs As New FileStream(filePath, FileMode.Create, IO.FileAccess.Write)
            ' Serialization errors are shown to the user and not rethrown. The Using disposes the
            ' stream either way, but the file has already been created or truncated by then.
            Try
                ' コンテキストのシリアライズ
                binaryFormatter.Serialize(fs, DS)

                ' ファイルを閉じる
                fs.Close()
            Catch ex As Exception
                MessageBoxCust.Show("ファイルの保存に失敗しました。" & Environment.NewLine & ex.Message, "ファイル保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using

    End Sub

    Public Function CalFileImport(ByVal FilePath As String) As Boolean
        ' フォーマッタを作成する
        Dim binaryFormatter As New BinaryFormatter
        ' The binder is attached before Deserialize so that it applies to every type read from the
        ' stream.
        binaryFormatter.Binder = New DataSetBinder

        ' "" is what a cancelled DataImportDialog returns; here it yields False before any file is
        ' opened.
        If FilePath = "" Then
            Return False
        End If
        ' ファイルストリームを作る
        Using fs As New FileStream(FilePath, FileMode.Open, FileAccess.Read)
            ' The FileStream is opened outside this Try, so a missing or locked file throws to the
            ' caller instead of showing the message.
            Try
                ' グローバルコンテキストにデシリアライズしたコンテキストを設定
                DS = CType(binaryFormatter.Deserialize(fs), DataSet)
            Catch ex As Exception
                MessageBoxCust.Show("ファイルが壊れているか、関連性のないENTファイルを選択しています。", "ファイル選択エラー", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
                Return False
            End Try

            ' ファイルを閉じる
            fs.Close()
            Return True
        End Using

    End Function

    ''' <summary>
    ''' Validates one grid cell value against an inclusive range. For example, with 0–100, "100" is
    ''' accepted, "150" shows the range message and returns False, and "abc" is cleared through
    ''' ByRef and returns False.
    ''' </summary>
    Public Function CheckValueDgvScope(ByRef cell As Object, ByVal scpStart As Single, ByVal scpEnd As Single) As Boolean

        Dim ConvertChkValue As Single
        '空セルにする
        If cell = "" Then
            ' An empty cell counts as valid and shows no message.
            Return True

        ElseIf Single.TryParse(CStr(cell), ConvertChkValue) = True Then 'セルの値が数値変換可能な値の場合
            '入力可能範囲外の数値を入力している場合
            If scpStart > Single.Parse(CStr(cell)) OrElse Single.Parse(CStr(cell)) > scpEnd Then
                ' The out-of-range value is left in the cell; only non-numeric input is cleared
                ' below.
                MessageBoxCust.Show("入力値が範囲外です。" & Chr(13) & Chr(10) & "【入力可能範囲 :" & scpStart.ToString() & "～" & scpEnd.ToString() & "】", "入力値の規定オーバー", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Information)

                Return False
            Else
                Return True
            End If
        Else '数値変換不可能な値の場合
            MessageBoxCust.Show("数値のみ入力してください。", "値が数値ではありません。", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)

            ' Assigning to the ByRef parameter blanks the caller's cell value.
            cell = ""
            Return False
        End If
    End Function


End Module
