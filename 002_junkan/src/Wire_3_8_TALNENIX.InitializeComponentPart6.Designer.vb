Option Strict Off
Option Explicit On

Imports DataDynamics.ActiveReports 
Imports DataDynamics.ActiveReports.Document 
Partial Public Class Wire_3_8_TALNENIX
    Inherits Base_WireTALNENIX

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()

        Me.Label149.Height = 0.1968506! '高さ
        Me.Label149.HyperLink = Nothing 'ハイパーリンク
        Me.Label149.Left = 1.574803! '左
        Me.Label149.Name = "Label149" '名称
        Me.Label149.Style = "text-align: center; " 'スタイル
        Me.Label149.Text = "3" 'テキスト
        Me.Label149.Top = 6.692913! '上
        Me.Label149.Width = 1.968504! '幅
        '
        'Line29
        '
        Me.Line29.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Line29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Line29.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Line29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Line29.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Line29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Line29.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Line29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Line29.Height = 0.0! '高さ
        Me.Line29.Left = 1.574803! '左
        Me.Line29.LineWeight = 1.0!
        Me.Line29.Name = "Line29" '名称
        Me.Line29.Top = 6.496063! '上
        Me.Line29.Width = 0.918635! '幅
        Me.Line29.X1 = 1.574803! 'X1
        Me.Line29.X2 = 2.493438! 'X2
        Me.Line29.Y1 = 6.496063! 'Y1
        Me.Line29.Y2 = 6.496063! 'Y2
        '
        'Label150
        '
        Me.Label150.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label150.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label150.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label150.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label150.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label150.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label150.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label150.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label150.Height = 0.3937007! '高さ
        Me.Label150.HyperLink = Nothing 'ハイパーリンク
        Me.Label150.Left = 3.543307! '左
        Me.Label150.Name = "Label150" '名称
        Me.Label150.Style = "text-align: left; " 'スタイル
        Me.Label150.Text = "× 11 × 10   ×" 'テキスト
        Me.Label150.Top = 6.692913! '上
        Me.Label150.Width = 1.049869! '幅
        '
        'Label151
        '
        Me.Label151.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label151.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label151.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label151.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label151.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label151.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label151.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label151.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label151.Height = 0.1968504! '高さ
        Me.Label151.HyperLink = Nothing 'ハイパーリンク
        Me.Label151.Left = 4.265092! '左
        Me.Label151.Name = "Label151" '名称
        Me.Label151.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: botto" & _
            "m; " 'スタイル
        Me.Label151.Text = "-6" 'テキスト
        Me.Label151.Top = 6.692913! '上
        Me.Label151.Width = 0.1312336! '幅
        '
        'Label152
        '
        Me.Label152.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label152.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label152.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label152.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label152.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label152.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label152.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label152.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label152.DataField = "C1" 'バインドするフィールド名
        Me.Label152.Height = 0.3937007! '高さ
        Me.Label152.HyperLink = Nothing 'ハイパーリンク
        Me.Label152.Left = 4.593176! '左
        Me.Label152.Name = "Label152" '名称
        Me.Label152.Style = "text-align: center; " 'スタイル
        Me.Label152.Text = "-00" 'テキスト
        Me.Label152.Top = 6.692913! '上
        Me.Label152.Width = 0.2624672! '幅
        '
        'Label153
        '
        Me.Label153.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label153.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label153.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label153.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label153.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label153.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label153.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label153.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label153.DataField = "Et" 'バインドするフィールド名
        Me.Label153.Height = 0.3937007! '高さ
        Me.Label153.HyperLink = Nothing 'ハイパーリンク
        Me.Label153.Left = 5.183727! '左
        Me.Label153.Name = "Label153" '名称
        Me.Label153.Style = "text-align: left; " 'スタイル
        Me.Label153.Text = "00.000" 'テキスト
        Me.Label153.Top = 6.692913! '上
        Me.Label153.Width = 0.9770343! '幅
        '
        'Label154
        '
        Me.Label154.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label154.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label154.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label154.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label154.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label154.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label154.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label154.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label154.Height = 0.1968504! '高さ
        Me.Label154.HyperLink = Nothing 'ハイパーリンク
        Me.Label154.Left = 1.312336! '左
        Me.Label154.Name = "Label154" '名称
        Me.Label154.Style = "text-align: left; " 'スタイル
        Me.Label154.Text = "(ω = 11 × 10   ： 索の線膨張係数)" 'テキスト
        Me.Label154.Top = 7.086614! '上
        Me.Label154.Width = 2.559055! '幅
        '
        'Label155
        '
        Me.Label155.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label155.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label155.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label155.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label155.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label155.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label155.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label155.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label155.Height = 0.1968504! '高さ
        Me.Label155.HyperLink = Nothing 'ハイパーリンク
        Me.Label155.Left = 2.230971! '左
        Me.Label155.Name = "Label155" '名称
        Me.Label155.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; " & _
            "" 'スタイル
        Me.Label155.Text = "-6" 'テキスト
        Me.Label155.Top = 7.086614! '上
        Me.Label155.Width = 0.1312336! '幅
        '
        'Label159
        '
        Me.Label159.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label159.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label159.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label159.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label159.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label159.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label159.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label159.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label159.Height = 0.1968504! '高さ
        Me.Label159.HyperLink = Nothing 'ハイパーリンク
        Me.Label159.Left = 0.656168! '左
        Me.Label159.Name = "Label159" '名称
        Me.Label159.Style = "text-align: left; " 'スタイル
        Me.Label159.Text = "ⅳ)合成補正係数" 'テキスト
        Me.Label159.Top = 7.414698! '上
        Me.Label159.Width = 2.559055! '幅
        '
        'Label181
        '
        Me.Label181.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label181.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label181.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label181.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label181.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label181.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label181.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label181.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label181.Height = 0.1968503! '高さ
        Me.Label181.HyperLink = Nothing 'ハイパーリンク
        Me.Label181.Left = 1.246719! '左
        Me.Label181.Name = "Label181" '名称
        Me.Label181.Style = "text-align: left; vertical-align: middle; " 'スタイル
        Me.Label181.Text = "εe ・ εd ・ εt  =" 'テキスト
        Me.Label181.Top = 7.677166! '上
        Me.Label181.Width = 1.377953! '幅
        '
        'Label183
        '
        Me.Label183.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label183.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label183.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label183.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label183.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label183.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label183.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label183.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label183.Height = 0.1968503! '高さ
        Me.Label183.HyperLink = Nothing 'ハイパーリンク
        Me.Label183.Left = 0.7874015! '左
        Me.Label183.Name = "Label183" '名称
        Me.Label183.Style = "text-align: left; vertical-align: middle; " 'スタイル
        Me.Label183.Text = "ε  =" 'テキスト
        Me.Label183.Top = 7.677166! '上
        Me.Label183.Width = 0.4593176! '幅
        '
        'Label187
        '
        Me.Label187.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label187.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label187.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label187.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label187.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label187.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label187.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label187.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label187.DataField = "E0ChuMS" 'バインドするフィールド名
        Me.Label187.Height = 0.1968503! '高さ
        Me.Label187.HyperLink = Nothing 'ハイパーリンク
        Me.Label187.Left = 4.881889! '左
        Me.Label187.Name = "Label187" '名称
        Me.Label187.Style = "text-align: left; " 'スタイル
        Me.Label187.Text = "000.000" 'テキスト
        Me.Label187.Top = 7.677166! '上
        Me.Label187.Width = 1.073901! '幅
        '
        'Label189
        '
        Me.Label189.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label189.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label189.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label189.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label189.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label189.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label189.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label189.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label189.DataField = "Et" 'バインドするフィールド名
        Me.Label189.Height = 0.1968504! '高さ
        Me.Label189.HyperLink = Nothing 'ハイパーリンク
        Me.Label189.Left = 4.041995! '左
        Me.Label189.Name = "Label189" '名称
        Me.Label189.Style = "text-align: center; " 'スタイル
        Me.Label189.Text = "00.000" 'テキスト
        Me.Label189.Top = 7.677166! '上
        Me.Label189.Width = 0.511811! '幅
        '
        'Label206
        '
        Me.Label206.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label206.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label206.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label206.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label206.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label206.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label206.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label206.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label206.DataField = "Ed" 'バインドするフィールド名
        Me.Label206.Height = 0.1968504! '高さ
        Me.Label206.HyperLink = Nothing 'ハイパーリンク
        Me.Label206.Left = 3.333333! '左
        Me.Label206.Name = "Label206" '名称
        Me.Label206.Style = "text-align: center; " 'スタイル
        Me.Label206.Text = "00.000" 'テキスト
        Me.Label206.Top = 7.677166! '上
        Me.Label206.Width = 0.511811! '幅
        '
        'Label210
        '
        Me.Label210.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label210.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label210.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label210.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label210.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label210.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label210.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label210.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label210.Height = 0.1968504! '高さ
        Me.Label210.HyperLink = Nothing 'ハイパーリンク
        Me.Label210.Left = 3.136483! '左
        Me.Label210.Name = "Label210" '名称
        Me.Label210.Style = "text-align: center; vertical-align: middle; " 'スタイル
        Me.Label210.Text = "×" 'テキスト
        Me.Label210.Top = 7.677166! '上
        Me.Label210.Width = 0.1968504! '幅
        '
        'Label211
        '
        Me.Label211.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label211.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label211.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label211.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label211.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label211.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label211.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label211.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label211.Height = 0.1968504! '高さ
        Me.Label211.HyperLink = Nothing 'ハイパーリンク
        Me.Label211.Left = 3.845144! '左
        Me.Label211.Name = "Label211" '名称
        Me.Label211.Style = "text-align: center; vertical-align: middle; " 'スタイル
        Me.Label211.Text = "×" 'テキスト
        Me.Label211.Top = 7.677166! '上
        Me.Label211.Width = 0.1968504! '幅
        '
        'Label212
        '
        Me.Label212.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label212.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label212.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label212.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label212.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label212.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label212.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label212.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label212.Height = 0.1968504! '高さ
        Me.Label212.HyperLink = Nothing 'ハイパーリンク
        Me.Label212.Left = 4.553805! '左
        Me.Label212.Name = "Label212" '名称
        Me.Label212.Style = "text-align: left; " 'スタイル
        Me.Label212.Text = "  =" 'テキスト
        Me.Label212.Top = 7.677166! '上
        Me.Label212.Width = 0.328084! '幅
        '
        'Label213
        '
        Me.Label213.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label213.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label213.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label213.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label213.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label213.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label213.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label213.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label213.DataField = "EEChuMS" 'バインドするフィールド名
        Me.Label213.Height = 0.1968504! '高さ
        Me.Label213.HyperLink = Nothing 'ハイパーリンク
        Me.Label213.Left = 2.624672! '左
        Me.Label213.Name = "Label213" '名称
        Me.Label213.Style = "text-align: center; " 'スタイル
        Me.Label213.Text = "00.000" 'テキスト
        Me.Label213.Top = 7.677166! '上
        Me.Label213.Width = 0.511811! '幅
        '
        'Label1
        '
        Me.Label1.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label1.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label1.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label1.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label1.Height = 0.1968504! '高さ
        Me.Label1.HyperLink = Nothing 'ハイパーリンク
        Me.Label1.Left = 0.5249344! '左
        Me.Label1.Name = "Label1" '名称
        Me.Label1.Style = "text-align: left; " 'スタイル
        Me.Label1.Text = "ケ)補正後の高支持点張力" 'テキスト
        Me.Label1.Top = 8.005249! '上
        Me.Label1.Width = 2.559055! '幅
        '
        'Label29
        '
        Me.Label29.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label29.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label29.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label29.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label29.Height = 0.1968505! '高さ
        Me.Label29.HyperLink = Nothing 'ハイパーリンク
        Me.Label29.Left = 1.181102! '左
        Me.Label29.Name = "Label29" '名称
        Me.Label29.Style = "text-align: left; vertical-align: middle; " 'スタイル
        Me.Label29.Text = "S ・ Z  ・ ε  =" 'テキスト
        Me.Label29.Top = 8.267716! '上
        Me.Label29.Width = 1.115486! '幅
        '
        'Label28
        '
        Me.Label28.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label28.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label28.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label28.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label28.Height = 0.1968504! '高さ
        Me.Label28.HyperLink = Nothing 'ハイパーリンク
        Me.Label28.Left = 0.7217848! '左
        Me.Label28.Name = "Label28" '名称
        Me.Label28.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: botto" & _
            "m; " 'スタイル
        Me.Label28.Text = "1" 'テキスト
        Me.Label28.Top = 8.267716! '上
        Me.Label28.Width = 0.06561672! '幅
        '
        'Label27
        '
        Me.Label27.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label27.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label27.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label27.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label27.Height = 0.1968505! '高さ
        Me.Label27.HyperLink = Nothing 'ハイパーリンク
        Me.Label27.Left = 0.656168! '左
        Me.Label27.Name = "Label27" '名称
        Me.Label27.Style = "text-align: left; vertical-align: middle; " 'スタイル
        Me.Label27.Text = "S '  =" 'テキスト
        Me.Label27.Top = 8.267716! '上
        Me.Label27.Width = 0.5249344! '幅
        '
        'Label30
        '
        Me.Label30.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label30.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label30.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label30.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label30.Height = 0.1968504! '高さ
        Me.Label30.HyperLink = Nothing 'ハイパーリンク
        Me.Label30.Left = 1.574803! '左
        Me.Label30.Name = "Label30" '名称
        Me.Label30.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: botto" & _
            "m; " 'スタイル
        Me.Label30.Text = "1" 'テキスト
        Me.Label30.Top = 8.267716! '上
        Me.Label30.Width = 0.06561672! '幅
        '
        'Label31
        '
        Me.Label31.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label31.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label31.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label31.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label31.DataField = "S2" 'バインドするフィールド名
        Me.Label31.Height = 0.1968503! '高さ
        Me.Label31.HyperLink = Nothing 'ハイパーリンク
        Me.Label31.Left = 2.296588! '左
        Me.Label31.Name = "Label31" '名称
        Me.Label31.Style = "text-align: center; " 'スタイル
        Me.Label31.Text = "0.0000" 'テキスト
        Me.Label31.Top = 8.267716! '上
        Me.Label31.Width = 0.4593177! '幅
        '
        'Label32
        '
        Me.Label32.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label32.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label32.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label32.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label32.Height = 0.1968504! '高さ
        Me.Label32.HyperLink = Nothing 'ハイパーリンク
        Me.Label32.Left = 2.755905! '左
        Me.Label32.Name = "Label32" '名称
        Me.Label32.Style = "text-align: center; vertical-align: middle; " 'スタイル
        Me.Label32.Text = "×" 'テキスト
        Me.Label32.Top = 8.267716! '上
        Me.Label32.Width = 0.1968504! '幅
        '
        'Label2
        '
        Me.Label2.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label2.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label2.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label2.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label2.DataField = "ZChuMS" 'バインドするフィールド名
        Me.Label2.Height = 0.1968505! '高さ
        Me.Label2.HyperLink = Nothing 'ハイパーリンク
        Me.Label2.Left = 2.952756! '左
        Me.Label2.Name = "Label2" '名称
        Me.Label2.Style = "text-align: center; " 'スタイル
        Me.Label2.Text = "00.00" 'テキスト
        Me.Label2.Top = 8.267716! '上
        Me.Label2.Width = 0.3937007! '幅
        '
        'Label33
        '
        Me.Label33.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label33.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label33.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label33.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label33.Height = 0.1968504! '高さ
        Me.Label33.HyperLink = Nothing 'ハイパーリンク
        Me.Label33.Left = 3.346457! '左
        Me.Label33.Name = "Label33" '名称
        Me.Label33.Style = "text-align: center; vertical-align: middle; " 'スタイル
        Me.Label33.Text = "×" 'テキスト
        Me.Label33.Top = 8.267716! '上
        Me.Label33.Width = 0.1968504! '幅
        '
        'Label34
        '
        Me.Label34.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label34.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label34.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label34.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label34.DataField = "E0ChuMS" 'バインドするフィールド名
        Me.Label34.Height = 0.1968504! '高さ
        Me.Label34.HyperLink = Nothing 'ハイパーリンク
        Me.Label34.Left = 3.543307! '左
        Me.Label34.Name = "Label34" '名称
        Me.Label34.Style = "text-align: left; " 'スタイル
        Me.Label34.Text = "000.000" 'テキスト
        Me.Label34.Top = 8.267716! '上
        Me.Label34.Width = 0.511811! '幅
        '
        'Label35
        '
        Me.Label35.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label35.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label35.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label35.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label35.Height = 0.1968504! '高さ
        Me.Label35.HyperLink = Nothing 'ハイパーリンク
        Me.Label35.Left = 4.055118! '左
        Me.Label35.Name = "Label35" '名称
        Me.Label35.Style = "text-align: left; " 'スタイル
        Me.Label35.Text = "  =" 'テキスト
        Me.Label35.Top = 8.267716! '上
        Me.Label35.Width = 0.328084! '幅
        '
        'Label36
        '
        Me.Label36.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label36.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label36.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label36.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label36.DataField = "HSChuMS" 'バインドするフィールド名
        Me.Label36.Height = 0.1968505! '高さ
        Me.Label36.HyperLink = Nothing 'ハイパーリンク
        Me.Label36.Left = 4.383202! '左
        Me.Label36.Name = "Label36" '名称
        Me.Label36.Style = "text-align: left; " 'スタイル
        Me.Label36.Text = "00.0000" 'テキスト
        Me.Label36.Top = 8.267716! '上
        Me.Label36.Width = 0.5249345! '幅
        '
        'Label3
        '
        Me.Label3.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label3.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label3.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label3.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label3.Height = 0.1968505! '高さ
        Me.Label3.HyperLink = Nothing 'ハイパーリンク
        Me.Label3.Left = 1.968504! '左
        Me.Label3.Name = "Label3" '名称
        Me.Label3.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: botto" & _
            "m; " 'スタイル
        Me.Label3.Text = "1" 'テキスト
        Me.Label3.Top = 8.727034! '上
        Me.Label3.Width = 0.06561673! '幅
        '
        'Label38
        '
        Me.Label38.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label38.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label38.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label38.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label38.Height = 0.1968505! '高さ
        Me.Label38.HyperLink = Nothing 'ハイパーリンク
        Me.Label38.Left = 1.312336! '左
        Me.Label38.Name = "Label38" '名称
        Me.Label38.Style = "text-align: center; vertical-align: middle; " 'スタイル
        Me.Label38.Text = "8S '" 'テキスト
        Me.Label38.Top = 8.727034! '上
        Me.Label38.Width = 1.377953! '幅
        '
        'Label4
        '
        Me.Label4.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label4.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label4.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label4.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label4.Height = 0.3280839! '高さ
        Me.Label4.HyperLink = Nothing 'ハイパーリンク
        Me.Label4.Left = 0.7217848! '左
        Me.Label4.Name = "Label4" '名称
        Me.Label4.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: middl" & _
            "e; " 'スタイル
        Me.Label4.Text = "1" 'テキスト
        Me.Label4.Top = 8.5958! '上
        Me.Label4.Width = 0.1312336! '幅
        '
        'Label5
        '
        Me.Label5.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label5.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label5.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label5.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label5.Height = 0.1968504! '高さ
        Me.Label5.HyperLink = Nothing 'ハイパーリンク
        Me.Label5.Left = 2.624672! '左
        Me.Label5.Name = "Label5" '名称
        Me.Label5.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; " 'スタイル
        Me.Label5.Text = "2" 'テキスト
        Me.Label5.Top = 8.530184! '上
        Me.Label5.Width = 0.06561672! '幅
        '
        'Label6
        '
        Me.Label6.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label6.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label6.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label6.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label6.Height = 0.1968504! '高さ
        Me.Label6.HyperLink = Nothing 'ハイパーリンク
        Me.Label6.Left = 1.312336! '左
        Me.Label6.Name = "Label6" '名称
        Me.Label6.Style = "text-align: center; vertical-align: middle; " 'スタイル
        Me.Label6.Text = "1 + ( 4S ' + tanα ) " 'テキスト
        Me.Label6.Top = 8.530184! '上
        Me.Label6.Width = 1.312336! '幅
        '
        'Label7
        '
        Me.Label7.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label7.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label7.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label7.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label7.Height = 0.3937009! '高さ
        Me.Label7.HyperLink = Nothing 'ハイパーリンク
        Me.Label7.Left = 2.755905! '左
        Me.Label7.Name = "Label7" '名称
        Me.Label7.Style = "text-align: left; " 'スタイル
        Me.Label7.Text = "  =" 'テキスト
        Me.Label7.Top = 8.530184! '上
        Me.Label7.Width = 0.328084! '幅
        '
        'Label8
        '
        Me.Label8.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label8.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label8.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label8.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label8.Height = 0.1968505! '高さ
        Me.Label8.HyperLink = Nothing 'ハイパーリンク
        Me.Label8.Left = 3.871391! '左
        Me.Label8.Name = "Label8" '名称
        Me.Label8.Style = "text-align: left; " 'スタイル
        Me.Label8.Text = "8 ×" 'テキスト
        Me.Label8.Top = 8.727034! '上
        Me.Label8.Width = 0.328084! '幅
        '
        'Label9
        '
        Me.Label9.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label9.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label9.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label9.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label9.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label9.DataField = "HSChuMS" 'バインドするフィールド名
        Me.Label9.Height = 0.1968505! '高さ
        Me.Label9.HyperLink = Nothing 'ハイパーリンク
        Me.Label9.Left = 4.199475! '左
        Me.Label9.Name = "Label9" '名称
        Me.Label9.Style = "text-align: left; " 'スタイル
        Me.Label9.Text = "00.0000" 'テキスト
        Me.Label9.Top = 8.727034! '上
        Me.Label9.Width = 0.5249345! '幅
        '
        'Label10
        '
        Me.Label10.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label10.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label10.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label10.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label10.Height = 0.1968504! '高さ
        Me.Label10.HyperLink = Nothing 'ハイパーリンク
        Me.Label10.Left = 3.215223! '左
        Me.Label10.Name = "Label10" '名称
        Me.Label10.Style = "text-align: left; vertical-align: middle; " 'スタイル
        Me.Label10.Text = "1 + ( 4 ×" 'テキスト
        Me.Label10.Top = 8.530184! '上
        Me.Label10.Width = 0.656168! '幅
        '
        'Label11
        '
        Me.Label11.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label11.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Label11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Label11.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Label11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Label11.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Label11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Label11.Height = 0.1968504! '高さ
        Me.Label11.HyperLink = Nothing 'ハイパーリンク
        Me.Label11.Left = 1.83727! '左
        Me.Label11.Name = "Label11" '名称
        Me.Label11.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: botto" & _
            "m; " 'スタイル
        Me.Label11.Text = "1" 'テキスト
        Me.Label11.Top = 8.530184! '上
        Me.Label11.Width = 0.06561672! '幅
        '
        'Line3
        '
        Me.Line3.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Line3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Line3.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色
        Me.Line3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの左枠の様式
        Me.Line3.Border.RightColor = System.Drawing.Color.Black 'オブジェクトの右枠の色
        Me.Line3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの右枠の様式
        Me.Line3.Border.TopColor = System.Drawing.Color.Black 'オブジェクトの上枠の色
        Me.Line3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの上枠の様式
        Me.Line3.Height = 0.0! '高さ
        Me.Line3.Left = 1.181102! '左
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3" '名称
        Me.Line3.Top = 8.727035! '上
        Me.Line3.Width = 1.574803! '幅
        Me.Line3.X1 = 1.181102! 'X1
        Me.Line3.X2 = 2.755905! 'X2
        Me.Line3.Y1 = 8.727035! 'Y1
        Me.Line3.Y2 = 8.727035! 'Y2
        '
        'Label12
        '
        Me.Label12.Border.BottomColor = System.Drawing.Color.Black 'オブジェクトの下枠の色
        Me.Label12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None 'オブジェクトの下枠の様式
        Me.Label12.Border.LeftColor = System.Drawing.Color.Black 'オブジェクトの左枠の色

    End Sub

#End Region

End Class
