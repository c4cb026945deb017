Partial Class VerUP
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form は Dispose をオーバーライドして、コンポーネントの一覧を破棄します。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Public WithEvents _Text2_69 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_68 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_67 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_66 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_65 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_64 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_63 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_62 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_61 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_60 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_59 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_58 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_57 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_56 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_55 As System.Windows.Forms.TextBox
    Public WithEvents Option2 As System.Windows.Forms.RadioButton
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents _Text2_54 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_53 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_52 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_51 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_50 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_49 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_48 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_47 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_46 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_45 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_44 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_43 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_42 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_41 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_40 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_39 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_38 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_37 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_36 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_35 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_34 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_33 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_32 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_31 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_30 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_29 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_28 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_27 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_26 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_25 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_24 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_23 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_22 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_21 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_20 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_19 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_18 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_17 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_16 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_15 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_14 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_13 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_12 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_11 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_10 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_9 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_8 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_7 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_6 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_5 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_4 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_3 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_2 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_1 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_0 As System.Windows.Forms.TextBox
    Public WithEvents Voice1 As AxKsOCX.AxVoice
    Public WithEvents Check3 As System.Windows.Forms.CheckBox
    Public WithEvents Check2 As System.Windows.Forms.CheckBox
End Class
