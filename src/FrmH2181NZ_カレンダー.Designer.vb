Partial Class FrmH2181NZ_カレンダー
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl年月 = New System.Windows.Forms.Label()
        Me.txt年月From = New NnsTextBox.NnsTextBox()
        Me.lbl店舗 = New System.Windows.Forms.Label()
        Me.txt店舗From = New NnsTextBox.NnsTextBox()
        Me.lbl店舗から = New System.Windows.Forms.Label()
        Me.txt店舗To = New NnsTextBox.NnsTextBox()
        Me.lbl店舗NmFrom = New System.Windows.Forms.Label()
        Me.lbl店舗NmTo = New System.Windows.Forms.Label()
        Me.CntHP = New cntHaedPanel.cntHeadPanel()
        Me.CntFP = New cntFkeyPanel.cntFkeyPanel()
        Me.lbl部門NmTo = New System.Windows.Forms.Label()
        Me.lbl部門NmFrom = New System.Windows.Forms.Label()
        Me.txt部門To = New NnsTextBox.NnsTextBox()
        Me.lbl部門から = New System.Windows.Forms.Label()
        Me.txt部門From = New NnsTextBox.NnsTextBox()
        Me.lbl部門 = New System.Windows.Forms.Label()
        Me.lblCondNm = New System.Windows.Forms.Label()
        Me.txtCond = New NnsTextBox.NnsTextBox()
        Me.lblCond = New System.Windows.Forms.Label()
        Me.lbl年月From = New System.Windows.Forms.Label()
        Me.lbl年月To = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblKyaku1 = New System.Windows.Forms.Label()
        Me.lblUrkei1 = New System.Windows.Forms.Label()
        Me.lblSori1 = New System.Windows.Forms.Label()
        Me.lblDay1 = New System.Windows.Forms.Label()
        Me.lblKyaku8 = New System.Windows.Forms.Label()
        Me.lblKosu8 = New System.Windows.Forms.Label()
        Me.lblUrkei8 = New System.Windows.Forms.Label()
        Me.lblSori8 = New System.Windows.Forms.Label()
        Me.lblDay8 = New System.Windows.Forms.Label()
        Me.lblKyaku15 = New System.Windows.Forms.Label()
        Me.lblKosu15 = New System.Windows.Forms.Label()
        Me.lblUrkei15 = New System.Windows.Forms.Label()
        Me.lblSori15 = New System.Windows.Forms.Label()
        Me.lblDay15 = New System.Windows.Forms.Label()
        Me.lblKyaku22 = New System.Windows.Forms.Label()
        Me.lblKosu22 = New System.Windows.Forms.Label()
        Me.lblUrkei22 = New System.Windows.Forms.Label()
        Me.lblSori22 = New System.Windows.Forms.Label()
        Me.lblDay22 = New System.Windows.Forms.Label()
        Me.lblKyaku29 = New System.Windows.Forms.Label()
        Me.lblKosu29 = New System.Windows.Forms.Label()
        Me.lblUrkei29 = New System.Windows.Forms.Label()
        Me.lblSori29 = New System.Windows.Forms.Label()
        Me.lblDay29 = New System.Windows.Forms.Label()
        Me.lblKyaku36 = New System.Windows.Forms.Label()
        Me.lblKosu36 = New System.Windows.Forms.Label()
        Me.lblUrkei36 = New System.Windows.Forms.Label()
        Me.lblSori36 = New System.Windows.Forms.Label()
        Me.lblDay36 = New System.Windows.Forms.Label()
        Me.lblYoubi1 = New System.Windows.Forms.Label()
        Me.lblKyaku2 = New System.Windows.Forms.Label()
        Me.lblKosu2 = New System.Windows.Forms.Label()
        Me.lblUrkei2 = New System.Windows.Forms.Label()
        Me.lblSori2 = New System.Windows.Forms.Label()
        Me.lblDay2 = New System.Windows.Forms.Label()
        Me.lblKyaku9 = New System.Windows.Forms.Label()
        Me.lblKosu9 = New System.Windows.Forms.Label()
        Me.lblUrkei9 = New System.Windows.Forms.Label()
        Me.lblSori9 = New System.Windows.Forms.Label()
        Me.lblDay9 = New System.Windows.Forms.Label()
        Me.lblKyaku16 = New System.Windows.Forms.Label()
        Me.lblKosu16 = New System.Windows.Forms.Label()
        Me.lblUrkei16 = New System.Windows.Forms.Label()
        Me.lblSori16 = New System.Windows.Forms.Label()
        Me.lblDay16 = New System.Windows.Forms.Label()
        Me.lblKyaku23 = New System.Windows.Forms.Label()
        Me.lblKosu23 = New System.Windows.Forms.Label()
        Me.lblUrkei23 = New System.Windows.Forms.Label()
        Me.lblSori23 = New System.Windows.Forms.Label()
        Me.lblDay23 = New System.Windows.Forms.Label()
        Me.lblKyaku30 = New System.Windows.Forms.Label()
        Me.lblKosu30 = New System.Windows.Forms.Label()
        Me.lblUrkei30 = New System.Windows.Forms.Label()
        Me.lblSori30 = New System.Windows.Forms.Label()
        Me.lblDay30 = New System.Windows.Forms.Label()
        Me.lblKyaku37 = New System.Windows.Forms.Label()
        Me.lblKosu37 = New System.Windows.Forms.Label()
        Me.lblUrkei37 = New System.Windows.Forms.Label()
        Me.lblSori37 = New System.Windows.Forms.Label()
        Me.lblDay37 = New System.Windows.Forms.Label()
        Me.lblYoubi2 = New System.Windows.Forms.Label()
        Me.lblKyaku3 = New System.Windows.Forms.Label()
        Me.lblKosu3 = New System.Windows.Forms.Label()
        Me.lblUrkei3 = New System.Windows.Forms.Label()
        Me.lblSori3 = New System.Windows.Forms.Label()
        Me.lblDay3 = New System.Windows.Forms.Label()
        Me.lblKyaku10 = New System.Windows.Forms.Label()
        Me.lblUrkei10 = New System.Windows.Forms.Label()
        Me.lblSori10 = New System.Windows.Forms.Label()
        Me.lblDay10 = New System.Windows.Forms.Label()
        Me.lblKyaku17 = New System.Windows.Forms.Label()
        Me.lblUrkei17 = New System.Windows.Forms.Label()
        Me.lblSori17 = New System.Windows.Forms.Label()
        Me.lblDay17 = New System.Windows.Forms.Label()
        Me.lblKyaku24 = New System.Windows.Forms.Label()
        Me.lblKosu24 = New System.Windows.Forms.Label()
        Me.lblUrkei24 = New System.Windows.Forms.Label()
        Me.lblSori24 = New System.Windows.Forms.Label()
        Me.lblDay24 = New System.Windows.Forms.Label()
        Me.lblKyaku31 = New System.Windows.Forms.Label()
        Me.lblKosu31 = New System.Windows.Forms.Label()
        Me.lblUrkei31 = New System.Windows.Forms.Label()
        Me.lblSori31 = New System.Windows.Forms.Label()
        Me.lblDay31 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.lblYoubi3 = New System.Windows.Forms.Label()
        Me.lblKyaku11 = New System.Windows.Forms.Label()
        Me.lblKosu11 = New System.Windows.Forms.Label()
        Me.lblUrkei11 = New System.Windows.Forms.Label()
        Me.lblSori11 = New System.Windows.Forms.Label()
        Me.lblDay11 = New System.Windows.Forms.Label()
        Me.lblKyaku18 = New System.Windows.Forms.Label()
        Me.lblKosu18 = New System.Windows.Forms.Label()
        Me.lblUrkei18 = New System.Windows.Forms.Label()
        Me.lblSori18 = New System.Windows.Forms.Label()
        Me.lblDay18 = New System.Windows.Forms.Label()
        Me.lblKyaku25 = New System.Windows.Forms.Label()
        Me.lblKosu25 = New System.Windows.Forms.Label()
        Me.lblUrkei25 = New System.Windows.Forms.Label()
        Me.lblSori25 = New System.Windows.Forms.Label()
        Me.lblDay25 = New System.Windows.Forms.Label()
        Me.lblKyaku32 = New System.Windows.Forms.Label()
        Me.lblKosu32 = New System.Windows.Forms.Label()
        Me.lblUrkei32 = New System.Windows.Forms.Label()
        Me.lblSori32 = New System.Windows.Forms.Label()
        Me.lblDay32 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.lblYoubi4 = New System.Windows.Forms.Label()
        Me.lblKyaku5 = New System.Windows.Forms.Label()
        Me.lblKosu5 = New System.Windows.Forms.Label()
        Me.lblUrkei5 = New System.Windows.Forms.Label()
        Me.lblSori5 = New System.Windows.Forms.Label()
        Me.lblDay5 = New System.Windows.Forms.Label()
        Me.lblKyaku12 = New System.Windows.Forms.Label()
        Me.lblKosu12 = New System.Windows.Forms.Label()
        Me.lblUrkei12 = New System.Windows.Forms.Label()
        Me.lblSori12 = New System.Windows.Forms.Label()
        Me.lblDay12 = New System.Windows.Forms.Label()
        Me.lblKyaku19 = New System.Windows.Forms.Label()
        Me.lblKosu19 = New System.Windows.Forms.Label()
        Me.lblUrkei19 = New System.Windows.Forms.Label()
        Me.lblSori19 = New System.Windows.Forms.Label()
        Me.lblDay19 = New System.Windows.Forms.Label()
        Me.lblKyaku26 = New System.Windows.Forms.Label()
        Me.lblKosu26 = New System.Windows.Forms.Label()
        Me.lblUrkei26 = New System.Windows.Forms.Label()
        Me.lblSori26 = New System.Windows.Forms.Label()
        Me.lblDay26 = New System.Windows.Forms.Label()
        Me.lblKyaku33 = New System.Windows.Forms.Label()
        Me.lblKosu33 = New System.Windows.Forms.Label()
        Me.lblUrkei33 = New System.Windows.Forms.Label()
        Me.lblSori33 = New System.Windows.Forms.Label()
        Me.lblDay33 = New System.Windows.Forms.Label()
        Me.lblKyaku_H = New System.Windows.Forms.Label()
        Me.lblKosu_H = New System.Windows.Forms.Label()
        Me.lblUrkei_H = New System.Windows.Forms.Label()
        Me.lblSori_H = New System.Windows.Forms.Label()
        Me.lblYoubi5 = New System.Windows.Forms.Label()
        Me.lblKyaku6 = New System.Windows.Forms.Label()
        Me.lblKosu6 = New System.Windows.Forms.Label()
        Me.lblUrkei6 = New System.Windows.Forms.Label()
        Me.lblSori6 = New System.Windows.Forms.Label()
        Me.lblDay6 = New System.Windows.Forms.Label()
        Me.lblKyaku13 = New System.Windows.Forms.Label()
        Me.lblKosu13 = New System.Windows.Forms.Label()
        Me.lblUrkei13 = New System.Windows.Forms.Label()
        Me.lblSori13 = New System.Windows.Forms.Label()
        Me.lblDay13 = New System.Windows.Forms.Label()
        Me.lblKyaku20 = New System.Windows.Forms.Label()
        Me.lblKosu20 = New System.Windows.Forms.Label()
        Me.lblUrkei20 = New System.Windows.Forms.Label()
        Me.lblSori20 = New System.Windows.Forms.Label()
        Me.lblDay20 = New System.Windows.Forms.Label()
        Me.lblKyaku27 = New System.Windows.Forms.Label()
        Me.lblKosu27 = New System.Windows.Forms.Label()
        Me.lblUrkei27 = New System.Windows.Forms.Label()
        Me.lblSori27 = New System.Windows.Forms.Label()
        Me.lblDay27 = New System.Windows.Forms.Label()
        Me.lblKyaku34 = New System.Windows.Forms.Label()
        Me.lblKosu34 = New System.Windows.Forms.Label()
        Me.lblUrkei34 = New System.Windows.Forms.Label()
        Me.lblSori34 = New System.Windows.Forms.Label()
        Me.lblDay34 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.lblYoubi6 = New System.Windows.Forms.Label()
        Me.lblKyaku7 = New System.Windows.Forms.Label()
        Me.lblKosu7 = New System.Windows.Forms.Label()
        Me.lblUrkei7 = New System.Windows.Forms.Label()
        Me.lblSori7 = New System.Windows.Forms.Label()
        Me.lblDay7 = New System.Windows.Forms.Label()
        Me.lblKyaku14 = New System.Windows.Forms.Label()
        Me.lblKosu14 = New System.Windows.Forms.Label()
        Me.lblUrkei14 = New System.Windows.Forms.Label()
        Me.lblSori14 = New System.Windows.Forms.Label()
        Me.lblDay14 = New System.Windows.Forms.Label()
        Me.lblKyaku21 = New System.Windows.Forms.Label()
        Me.lblKosu21 = New System.Windows.Forms.Label()
        Me.lblUrkei21 = New System.Windows.Forms.Label()
        Me.lblSori21 = New System.Windows.Forms.Label()
        Me.lblDay21 = New System.Windows.Forms.Label()
        Me.lblKyaku28 = New System.Windows.Forms.Label()
        Me.lblKosu28 = New System.Windows.Forms.Label()
        Me.lblUrkei28 = New System.Windows.Forms.Label()
        Me.lblSori28 = New System.Windows.Forms.Label()
        Me.lblDay28 = New System.Windows.Forms.Label()
        Me.lblKyaku35 = New System.Windows.Forms.Label()
        Me.lblKosu35 = New System.Windows.Forms.Label()
        Me.lblUrkei35 = New System.Windows.Forms.Label()
        Me.lblSori35 = New System.Windows.Forms.Label()
        Me.lblDay35 = New System.Windows.Forms.Label()
        Me.lblKyaku_M = New System.Windows.Forms.Label()
        Me.lblKosu_M = New System.Windows.Forms.Label()
        Me.lblUrkei_M = New System.Windows.Forms.Label()
        Me.lblSori_M = New System.Windows.Forms.Label()
        Me.lblYoubi7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblKyaku_MZ = New System.Windows.Forms.Label()
        Me.lblKosu_MZ = New System.Windows.Forms.Label()
        Me.lblUrkei_MZ = New System.Windows.Forms.Label()
        Me.lblSori_MZ = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblMYyyyMm1 = New System.Windows.Forms.Label()
        Me.lblMUrkei1 = New System.Windows.Forms.Label()
        Me.lblMYyyyMm2 = New System.Windows.Forms.Label()
        Me.lblMUrkei2 = New System.Windows.Forms.Label()
        Me.lblMYyyyMm3 = New System.Windows.Forms.Label()
        Me.lblMUrkei3 = New System.Windows.Forms.Label()
        Me.lblMYyyyMm4 = New System.Windows.Forms.Label()
        Me.lblMUrkei4 = New System.Windows.Forms.Label()
        Me.lblMYyyyMm5 = New System.Windows.Forms.Label()
        Me.lblMUrkei5 = New System.Windows.Forms.Label()
        Me.lblMYyyyMm6 = New System.Windows.Forms.Label()
        Me.lblMUrkei6 = New System.Windows.Forms.Label()
        Me.lblMYyyyMm7 = New System.Windows.Forms.Label()
        Me.lblMUrkei7 = New System.Windows.Forms.Label()
        Me.lblMYyyyMm8 = New System.Windows.Forms.Label()
        Me.lblMUrkei8 = New System.Windows.Forms.Label()
        Me.lblMYyyyMm9 = New System.Windows.Forms.Label()
        Me.lblMUrkei9 = New System.Windows.Forms.Label()
        Me.lblMYyyyMm10 = New System.Windows.Forms.Label()
        Me.lblMUrkei10 = New System.Windows.Forms.Label()
        Me.lblMYyyyMm11 = New System.Windows.Forms.Label()
        Me.lblMUrkei11 = New System.Windows.Forms.Label()
        Me.lblMYyyyMm12 = New System.Windows.Forms.Label()
        Me.lblMUrkei12 = New System.Windows.Forms.Label()
        Me.lblMKosu4 = New System.Windows.Forms.Label()
        Me.lblMKosu3 = New System.Windows.Forms.Label()
        Me.lblMKosu2 = New System.Windows.Forms.Label()
        Me.lblMKosu1 = New System.Windows.Forms.Label()
        Me.lblMKosu8 = New System.Windows.Forms.Label()
        Me.lblMKosu7 = New System.Windows.Forms.Label()
        Me.lblMKosu6 = New System.Windows.Forms.Label()
        Me.lblMKosu5 = New System.Windows.Forms.Label()
        Me.lblMKosu12 = New System.Windows.Forms.Label()
        Me.lblMKosu11 = New System.Windows.Forms.Label()
        Me.lblMKosu10 = New System.Windows.Forms.Label()
        Me.lblMKosu9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblKosu1 = New System.Windows.Forms.Label()
        Me.lblTenki1 = New System.Windows.Forms.Label()
        Me.lblTenki2 = New System.Windows.Forms.Label()
        Me.lblTenki3 = New System.Windows.Forms.Label()
        Me.lblTenki5 = New System.Windows.Forms.Label()
        Me.lblTenki6 = New System.Windows.Forms.Label()
        Me.lblTenki7 = New System.Windows.Forms.Label()
        Me.lblTenki8 = New System.Windows.Forms.Label()
        Me.lblTenki9 = New System.Windows.Forms.Label()
        Me.lblTenki11 = New System.Windows.Forms.Label()
        Me.lblTenki12 = New System.Windows.Forms.Label()
        Me.lblTenki13 = New System.Windows.Forms.Label()
        Me.lblTenki14 = New System.Windows.Forms.Label()
        Me.lblTenki15 = New System.Windows.Forms.Label()
        Me.lblTenki16 = New System.Windows.Forms.Label()
        Me.lblTenki17 = New System.Windows.Forms.Label()
        Me.lblKosu17 = New System.Windows.Forms.Label()
        Me.lblTenki18 = New System.Windows.Forms.Label()
        Me.lblTenki19 = New System.Windows.Forms.Label()
        Me.lblTenki20 = New System.Windows.Forms.Label()
        Me.lblTenki21 = New System.Windows.Forms.Label()
        Me.lblTenki22 = New System.Windows.Forms.Label()
        Me.lblTenki23 = New System.Windows.Forms.Label()
        Me.lblTenki24 = New System.Windows.Forms.Label()
        Me.lblTenki25 = New System.Windows.Forms.Label()
        Me.lblTenki26 = New System.Windows.Forms.Label()
        Me.lblTenki27 = New System.Windows.Forms.Label()
        Me.lblTenki28 = New System.Windows.Forms.Label()
        Me.lblTenki29 = New System.Windows.Forms.Label()
        Me.lblTenki30 = New System.Windows.Forms.Label()
        Me.lblTenki31 = New System.Windows.Forms.Label()
        Me.lblTenki32 = New System.Windows.Forms.Label()
        Me.lblTenki33 = New System.Windows.Forms.Label()
        Me.lblTenki34 = New System.Windows.Forms.Label()
        Me.lblTenki35 = New System.Windows.Forms.Label()
        Me.lblTenki36 = New System.Windows.Forms.Label()
        Me.lblTenki37 = New System.Windows.Forms.Label()
        Me.lblKosu10 = New System.Windows.Forms.Label()
        Me.lblTenki10 = New System.Windows.Forms.Label()
        Me.lblMYyyyMm13 = New System.Windows.Forms.Label()
        Me.lblMUrkei13 = New System.Windows.Forms.Label()
        Me.lblMKosu13 = New System.Windows.Forms.Label()
        Me.lblKyaku4 = New System.Windows.Forms.Label()
        Me.lblKosu4 = New System.Windows.Forms.Label()
        Me.lblUrkei4 = New System.Windows.Forms.Label()
        Me.lblSori4 = New System.Windows.Forms.Label()
        Me.lblDay4 = New System.Windows.Forms.Label()
        Me.lblTenki4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblMKyaku13 = New System.Windows.Forms.Label()
        Me.lblMKyaku12 = New System.Windows.Forms.Label()
        Me.lblMKyaku11 = New System.Windows.Forms.Label()
        Me.lblMKyaku10 = New System.Windows.Forms.Label()
        Me.lblMKyaku9 = New System.Windows.Forms.Label()
        Me.lblMKyaku8 = New System.Windows.Forms.Label()
        Me.lblMKyaku7 = New System.Windows.Forms.Label()
        Me.lblMKyaku6 = New System.Windows.Forms.Label()
        Me.lblMKyaku5 = New System.Windows.Forms.Label()
        Me.lblMKyaku4 = New System.Windows.Forms.Label()
        Me.lblMKyaku3 = New System.Windows.Forms.Label()
        Me.lblMKyaku2 = New System.Windows.Forms.Label()
        Me.lblMKyaku1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlBox37 = New System.Windows.Forms.Panel()
        Me.pnlBox36 = New System.Windows.Forms.Panel()
        Me.pnlBox35 = New System.Windows.Forms.Panel()
        Me.pnlBox34 = New System.Windows.Forms.Panel()
        Me.pnlBox33 = New System.Windows.Forms.Panel()
        Me.pnlBox32 = New System.Windows.Forms.Panel()
        Me.pnlBox31 = New System.Windows.Forms.Panel()
        Me.pnlBox30 = New System.Windows.Forms.Panel()
        Me.pnlBox29 = New System.Windows.Forms.Panel()
        Me.pnlBox28 = New System.Windows.Forms.Panel()
        Me.pnlBox27 = New System.Windows.Forms.Panel()
        Me.pnlBox26 = New System.Windows.Forms.Panel()
        Me.pnlBox25 = New System.Windows.Forms.Panel()
        Me.pnlBox24 = New System.Windows.Forms.Panel()
        Me.pnlBox23 = New System.Windows.Forms.Panel()
        Me.pnlBox22 = New System.Windows.Forms.Panel()
        Me.pnlBox21 = New System.Windows.Forms.Panel()
        Me.pnlBox20 = New System.Windows.Forms.Panel()
        Me.pnlBox19 = New System.Windows.Forms.Panel()
        Me.pnlBox18 = New System.Windows.Forms.Panel()
        Me.pnlBox17 = New System.Windows.Forms.Panel()
        Me.pnlBox16 = New System.Windows.Forms.Panel()
        Me.pnlBox15 = New System.Windows.Forms.Panel()
        Me.pnlBox14 = New System.Windows.Forms.Panel()
        Me.pnlBox13 = New System.Windows.Forms.Panel()
        Me.pnlBox12 = New System.Windows.Forms.Panel()
        Me.pnlBox11 = New System.Windows.Forms.Panel()
        Me.pnlBox10 = New System.Windows.Forms.Panel()
        Me.pnlBox9 = New System.Windows.Forms.Panel()
        Me.pnlBox8 = New System.Windows.Forms.Panel()
        Me.pnlBox7 = New System.Windows.Forms.Panel()
        Me.pnlBox6 = New System.Windows.Forms.Panel()
        Me.pnlBox5 = New System.Windows.Forms.Panel()
        Me.pnlBox3 = New System.Windows.Forms.Panel()
        Me.pnlBox4 = New System.Windows.Forms.Panel()
        Me.pnlBox2 = New System.Windows.Forms.Panel()
        Me.pnlBox1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.pnlBox37.SuspendLayout()
        Me.pnlBox36.SuspendLayout()
        Me.pnlBox35.SuspendLayout()
        Me.pnlBox34.SuspendLayout()
        Me.pnlBox33.SuspendLayout()
        Me.pnlBox32.SuspendLayout()
        Me.pnlBox31.SuspendLayout()
        Me.pnlBox30.SuspendLayout()
        Me.pnlBox29.SuspendLayout()
        Me.pnlBox28.SuspendLayout()
        Me.pnlBox27.SuspendLayout()
        Me.pnlBox26.SuspendLayout()
        Me.pnlBox25.SuspendLayout()
        Me.pnlBox24.SuspendLayout()
        Me.pnlBox23.SuspendLayout()
        Me.pnlBox22.SuspendLayout()
        Me.pnlBox21.SuspendLayout()
        Me.pnlBox20.SuspendLayout()
        Me.pnlBox19.SuspendLayout()
        Me.pnlBox18.SuspendLayout()
        Me.pnlBox17.SuspendLayout()
        Me.pnlBox16.SuspendLayout()
        Me.pnlBox15.SuspendLayout()
        Me.pnlBox14.SuspendLayout()
        Me.pnlBox13.SuspendLayout()
        Me.pnlBox12.SuspendLayout()
        Me.pnlBox11.SuspendLayout()
        Me.pnlBox10.SuspendLayout()
        Me.pnlBox9.SuspendLayout()
        Me.pnlBox8.SuspendLayout()
        Me.pnlBox7.SuspendLayout()
        Me.pnlBox6.SuspendLayout()
        Me.pnlBox5.SuspendLayout()
        Me.pnlBox3.SuspendLayout()
        Me.pnlBox4.SuspendLayout()
        Me.pnlBox2.SuspendLayout()
        Me.pnlBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl年月
        '
        Me.lbl年月.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月.Location = New System.Drawing.Point(0, 94)
        Me.lbl年月.Name = "lbl年月"
        Me.lbl年月.Size = New System.Drawing.Size(88, 20)
        Me.lbl年月.TabIndex = 2
        Me.lbl年月.Text = "対象年月 :"
        Me.lbl年月.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt年月From
        '
        Me.txt年月From.Enabled = False
        Me.txt年月From.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt年月From.Location = New System.Drawing.Point(88, 92)
        Me.txt年月From.Name = "txt年月From"
        Me.txt年月From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All
        Me.txt年月From.NnsDecimal = 0
        Me.txt年月From.NnsDefault = ""
        Me.txt年月From.NnsErrValue = False
        Me.txt年月From.NnsExitCheck = True
        Me.txt年月From.NnsFormat = ""
        Me.txt年月From.NnsMaxByte = 32767
        Me.txt年月From.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt年月From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt年月From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Sosuu
        Me.txt年月From.NnsMsg = ""
        Me.txt年月From.NnsNextFocus = True
        Me.txt年月From.NnsOnlyChar = ""
        Me.txt年月From.NnsSelAll = True
        Me.txt年月From.Nnsﾏｲﾅｽ = False
        Me.txt年月From.Size = New System.Drawing.Size(72, 22)
        Me.txt年月From.TabIndex = 3
        Me.txt年月From.Text = "2007/04"
        Me.txt年月From.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl店舗
        '
        Me.lbl店舗.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗.Location = New System.Drawing.Point(0, 120)
        Me.lbl店舗.Name = "lbl店舗"
        Me.lbl店舗.Size = New System.Drawing.Size(88, 20)
        Me.lbl店舗.TabIndex = 4
        Me.lbl店舗.Text = "店舗 :"
        Me.lbl店舗.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt店舗From
        '
        Me.txt店舗From.Enabled = False
        Me.txt店舗From.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt店舗From.Location = New System.Drawing.Point(88, 118)
        Me.txt店舗From.Name = "txt店舗From"
        Me.txt店舗From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All
        Me.txt店舗From.NnsDecimal = 0
        Me.txt店舗From.NnsDefault = ""
        Me.txt店舗From.NnsErrValue = False
        Me.txt店舗From.NnsExitCheck = True
        Me.txt店舗From.NnsFormat = ""
        Me.txt店舗From.NnsMaxByte = 32767
        Me.txt店舗From.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt店舗From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt店舗From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Sosuu
        Me.txt店舗From.NnsMsg = ""
        Me.txt店舗From.NnsNextFocus = True
        Me.txt店舗From.NnsOnlyChar = ""
        Me.txt店舗From.NnsSelAll = True
        Me.txt店舗From.Nnsﾏｲﾅｽ = False
        Me.txt店舗From.Size = New System.Drawing.Size(72, 22)
        Me.txt店舗From.TabIndex = 5
        Me.txt店舗From.Text = "2007/04"
        Me.txt店舗From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl店舗から
        '
        Me.lbl店舗から.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗から.Location = New System.Drawing.Point(280, 120)
        Me.lbl店舗から.Name = "lbl店舗から"
        Me.lbl店舗から.Size = New System.Drawing.Size(24, 20)
        Me.lbl店舗から.TabIndex = 6
        Me.lbl店舗から.Text = "～"
        Me.lbl店舗から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt店舗To
        '
        Me.txt店舗To.Enabled = False
        Me.txt店舗To.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt店舗To.Location = New System.Drawing.Point(304, 118)
        Me.txt店舗To.Name = "txt店舗To"
        Me.txt店舗To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All
        Me.txt店舗To.NnsDecimal = 0
        Me.txt店舗To.NnsDefault = ""
        Me.txt店舗To.NnsErrValue = False
        Me.txt店舗To.NnsExitCheck = True
        Me.txt店舗To.NnsFormat = ""
        Me.txt店舗To.NnsMaxByte = 32767
        Me.txt店舗To.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt店舗To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt店舗To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Sosuu
        Me.txt店舗To.NnsMsg = ""
        Me.txt店舗To.NnsNextFocus = True
        Me.txt店舗To.NnsOnlyChar = ""
        Me.txt店舗To.NnsSelAll = True
        Me.txt店舗To.Nnsﾏｲﾅｽ = False
        Me.txt店舗To.Size = New System.Drawing.Size(72, 22)
        Me.txt店舗To.TabIndex = 7
        Me.txt店舗To.Text = "2007/04"
        Me.txt店舗To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl店舗NmFrom
        '
        Me.lbl店舗NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl店舗NmFrom.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗NmFrom.Location = New System.Drawing.Point(160, 120)
        Me.lbl店舗NmFrom.Name = "lbl店舗NmFrom"
        Me.lbl店舗NmFrom.Size = New System.Drawing.Size(120, 20)
        Me.lbl店舗NmFrom.TabIndex = 8
        Me.lbl店舗NmFrom.Text = "対象年月 :"
        Me.lbl店舗NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl店舗NmTo
        '
        Me.lbl店舗NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl店舗NmTo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗NmTo.Location = New System.Drawing.Point(376, 120)
        Me.lbl店舗NmTo.Name = "lbl店舗NmTo"
        Me.lbl店舗NmTo.Size = New System.Drawing.Size(120, 20)
        Me.lbl店舗NmTo.TabIndex = 9
        Me.lbl店舗NmTo.Text = "対象年月 :"
        Me.lbl店舗NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CntHP
        '
        Me.CntHP.Location = New System.Drawing.Point(0, 0)
        Me.CntHP.Name = "CntHP"
        Me.CntHP.Size = New System.Drawing.Size(1008, 88)
        Me.CntHP.TabIndex = 10
        '
        'CntFP
        '
        Me.CntFP.Location = New System.Drawing.Point(0, 622)
        Me.CntFP.Name = "CntFP"
        Me.CntFP.Size = New System.Drawing.Size(1016, 98)
        Me.CntFP.TabIndex = 11
        '
        'lbl部門NmTo
        '
        Me.lbl部門NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl部門NmTo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門NmTo.Location = New System.Drawing.Point(888, 118)
        Me.lbl部門NmTo.Name = "lbl部門NmTo"
        Me.lbl部門NmTo.Size = New System.Drawing.Size(120, 22)
        Me.lbl部門NmTo.TabIndex = 17
        Me.lbl部門NmTo.Text = "対象年月 :"
        Me.lbl部門NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl部門NmFrom
        '
        Me.lbl部門NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl部門NmFrom.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門NmFrom.Location = New System.Drawing.Point(668, 118)
        Me.lbl部門NmFrom.Name = "lbl部門NmFrom"
        Me.lbl部門NmFrom.Size = New System.Drawing.Size(120, 22)
        Me.lbl部門NmFrom.TabIndex = 16
        Me.lbl部門NmFrom.Text = "対象年月 :"
        Me.lbl部門NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt部門To
        '
        Me.txt部門To.Enabled = False
        Me.txt部門To.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt部門To.Location = New System.Drawing.Point(816, 118)
        Me.txt部門To.Name = "txt部門To"
        Me.txt部門To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All
        Me.txt部門To.NnsDecimal = 0
        Me.txt部門To.NnsDefault = ""
        Me.txt部門To.NnsErrValue = False
        Me.txt部門To.NnsExitCheck = True
        Me.txt部門To.NnsFormat = ""
        Me.txt部門To.NnsMaxByte = 32767
        Me.txt部門To.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt部門To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt部門To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Sosuu
        Me.txt部門To.NnsMsg = ""
        Me.txt部門To.NnsNextFocus = True
        Me.txt部門To.NnsOnlyChar = ""
        Me.txt部門To.NnsSelAll = True
        Me.txt部門To.Nnsﾏｲﾅｽ = False
        Me.txt部門To.Size = New System.Drawing.Size(72, 22)
        Me.txt部門To.TabIndex = 15
        Me.txt部門To.Text = "2007/04"
        Me.txt部門To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl部門から
        '
        Me.lbl部門から.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門から.Location = New System.Drawing.Point(792, 118)
        Me.lbl部門から.Name = "lbl部門から"
        Me.lbl部門から.Size = New System.Drawing.Size(24, 22)
        Me.lbl部門から.TabIndex = 14
        Me.lbl部門から.Text = "～"
        Me.lbl部門から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt部門From
        '
        Me.txt部門From.Enabled = False
        Me.txt部門From.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt部門From.Location = New System.Drawing.Point(596, 118)
        Me.txt部門From.Name = "txt部門From"
        Me.txt部門From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All
        Me.txt部門From.NnsDecimal = 0
        Me.txt部門From.NnsDefault = ""
        Me.txt部門From.NnsErrValue = False
        Me.txt部門From.NnsExitCheck = True
        Me.txt部門From.NnsFormat = ""
        Me.txt部門From.NnsMaxByte = 32767
        Me.txt部門From.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt部門From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt部門From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Sosuu
        Me.txt部門From.NnsMsg = ""
        Me.txt部門From.NnsNextFocus = True
        Me.txt部門From.NnsOnlyChar = ""
        Me.txt部門From.NnsSelAll = True
        Me.txt部門From.Nnsﾏｲﾅｽ = False
        Me.txt部門From.Size = New System.Drawing.Size(72, 22)
        Me.txt部門From.TabIndex = 13
        Me.txt部門From.Text = "2007/04"
        Me.txt部門From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl部門
        '
        Me.lbl部門.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門.Location = New System.Drawing.Point(508, 120)
        Me.lbl部門.Name = "lbl部門"
        Me.lbl部門.Size = New System.Drawing.Size(88, 20)
        Me.lbl部門.TabIndex = 12
        Me.lbl部門.Text = "部門 :"
        Me.lbl部門.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCondNm
        '
        Me.lblCondNm.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblCondNm.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCondNm.Location = New System.Drawing.Point(724, 92)
        Me.lblCondNm.Name = "lblCondNm"
        Me.lblCondNm.Size = New System.Drawing.Size(284, 22)
        Me.lblCondNm.TabIndex = 20
        Me.lblCondNm.Text = "対象年月 :"
        Me.lblCondNm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCond
        '
        Me.txtCond.Enabled = False
        Me.txtCond.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCond.Location = New System.Drawing.Point(596, 92)
        Me.txtCond.Name = "txtCond"
        Me.txtCond.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All
        Me.txtCond.NnsDecimal = 0
        Me.txtCond.NnsDefault = ""
        Me.txtCond.NnsErrValue = False
        Me.txtCond.NnsExitCheck = True
        Me.txtCond.NnsFormat = ""
        Me.txtCond.NnsMaxByte = 32767
        Me.txtCond.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtCond.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCond.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Sosuu
        Me.txtCond.NnsMsg = ""
        Me.txtCond.NnsNextFocus = True
        Me.txtCond.NnsOnlyChar = ""
        Me.txtCond.NnsSelAll = True
        Me.txtCond.Nnsﾏｲﾅｽ = False
        Me.txtCond.Size = New System.Drawing.Size(128, 22)
        Me.txtCond.TabIndex = 19
        Me.txtCond.Text = "1234567890123"
        Me.txtCond.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCond
        '
        Me.lblCond.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCond.Location = New System.Drawing.Point(508, 94)
        Me.lblCond.Name = "lblCond"
        Me.lblCond.Size = New System.Drawing.Size(88, 20)
        Me.lblCond.TabIndex = 18
        Me.lblCond.Text = "部門 :"
        Me.lblCond.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl年月From
        '
        Me.lbl年月From.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl年月From.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月From.Location = New System.Drawing.Point(160, 94)
        Me.lbl年月From.Name = "lbl年月From"
        Me.lbl年月From.Size = New System.Drawing.Size(120, 20)
        Me.lbl年月From.TabIndex = 22
        Me.lbl年月From.Text = "対象年月 :"
        Me.lbl年月From.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl年月To
        '
        Me.lbl年月To.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl年月To.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月To.Location = New System.Drawing.Point(304, 94)
        Me.lbl年月To.Name = "lbl年月To"
        Me.lbl年月To.Size = New System.Drawing.Size(120, 20)
        Me.lbl年月To.TabIndex = 23
        Me.lbl年月To.Text = "対象年月 :"
        Me.lbl年月To.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(280, 94)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(24, 20)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "～"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyaku1
        '
        Me.lblKyaku1.BackColor = System.Drawing.Color.White
        Me.lblKyaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku1.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku1.Name = "lblKyaku1"
        Me.lblKyaku1.Size = New System.Drawing.Size(64, 14)
        Me.lblKyaku1.TabIndex = 1
        Me.lblKyaku1.Text = "12345"
        Me.lblKyaku1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei1
        '
        Me.lblUrkei1.BackColor = System.Drawing.Color.White
        Me.lblUrkei1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei1.Location = New System.Drawing.Point(13, 35)
        Me.lblUrkei1.Name = "lblUrkei1"
        Me.lblUrkei1.Size = New System.Drawing.Size(86, 14)
        Me.lblUrkei1.TabIndex = 3
        Me.lblUrkei1.Text = "12345"
        Me.lblUrkei1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori1
        '
        Me.lblSori1.BackColor = System.Drawing.Color.White
        Me.lblSori1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori1.Location = New System.Drawing.Point(13, 51)
        Me.lblSori1.Name = "lblSori1"
        Me.lblSori1.Size = New System.Drawing.Size(86, 14)
        Me.lblSori1.TabIndex = 4
        Me.lblSori1.Text = "123,123,123"
        Me.lblSori1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay1
        '
        Me.lblDay1.BackColor = System.Drawing.Color.White
        Me.lblDay1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay1.Location = New System.Drawing.Point(1, 1)
        Me.lblDay1.Name = "lblDay1"
        Me.lblDay1.Size = New System.Drawing.Size(28, 16)
        Me.lblDay1.TabIndex = 5
        Me.lblDay1.Text = "31"
        Me.lblDay1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku8
        '
        Me.lblKyaku8.BackColor = System.Drawing.Color.White
        Me.lblKyaku8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku8.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku8.Name = "lblKyaku8"
        Me.lblKyaku8.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku8.TabIndex = 7
        Me.lblKyaku8.Text = "12345"
        Me.lblKyaku8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu8
        '
        Me.lblKosu8.BackColor = System.Drawing.Color.White
        Me.lblKosu8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu8.Location = New System.Drawing.Point(52, 19)
        Me.lblKosu8.Name = "lblKosu8"
        Me.lblKosu8.Size = New System.Drawing.Size(49, 14)
        Me.lblKosu8.TabIndex = 8
        Me.lblKosu8.Text = "12345"
        Me.lblKosu8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei8
        '
        Me.lblUrkei8.BackColor = System.Drawing.Color.White
        Me.lblUrkei8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei8.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei8.Name = "lblUrkei8"
        Me.lblUrkei8.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei8.TabIndex = 9
        Me.lblUrkei8.Text = "12345"
        Me.lblUrkei8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori8
        '
        Me.lblSori8.BackColor = System.Drawing.Color.White
        Me.lblSori8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori8.Location = New System.Drawing.Point(17, 51)
        Me.lblSori8.Name = "lblSori8"
        Me.lblSori8.Size = New System.Drawing.Size(84, 14)
        Me.lblSori8.TabIndex = 10
        Me.lblSori8.Text = "123,123,123"
        Me.lblSori8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay8
        '
        Me.lblDay8.BackColor = System.Drawing.Color.White
        Me.lblDay8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay8.Location = New System.Drawing.Point(1, 3)
        Me.lblDay8.Name = "lblDay8"
        Me.lblDay8.Size = New System.Drawing.Size(28, 16)
        Me.lblDay8.TabIndex = 11
        Me.lblDay8.Text = "31"
        Me.lblDay8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku15
        '
        Me.lblKyaku15.BackColor = System.Drawing.Color.White
        Me.lblKyaku15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku15.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku15.Name = "lblKyaku15"
        Me.lblKyaku15.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku15.TabIndex = 13
        Me.lblKyaku15.Text = "12345"
        Me.lblKyaku15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu15
        '
        Me.lblKosu15.BackColor = System.Drawing.Color.White
        Me.lblKosu15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu15.Location = New System.Drawing.Point(52, 19)
        Me.lblKosu15.Name = "lblKosu15"
        Me.lblKosu15.Size = New System.Drawing.Size(49, 14)
        Me.lblKosu15.TabIndex = 14
        Me.lblKosu15.Text = "12345"
        Me.lblKosu15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei15
        '
        Me.lblUrkei15.BackColor = System.Drawing.Color.White
        Me.lblUrkei15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei15.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei15.Name = "lblUrkei15"
        Me.lblUrkei15.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei15.TabIndex = 15
        Me.lblUrkei15.Text = "12345"
        Me.lblUrkei15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori15
        '
        Me.lblSori15.BackColor = System.Drawing.Color.White
        Me.lblSori15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori15.Location = New System.Drawing.Point(17, 51)
        Me.lblSori15.Name = "lblSori15"
        Me.lblSori15.Size = New System.Drawing.Size(84, 14)
        Me.lblSori15.TabIndex = 16
        Me.lblSori15.Text = "123,123,123"
        Me.lblSori15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay15
        '
        Me.lblDay15.BackColor = System.Drawing.Color.White
        Me.lblDay15.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay15.Location = New System.Drawing.Point(1, 3)
        Me.lblDay15.Name = "lblDay15"
        Me.lblDay15.Size = New System.Drawing.Size(28, 16)
        Me.lblDay15.TabIndex = 17
        Me.lblDay15.Text = "31"
        Me.lblDay15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku22
        '
        Me.lblKyaku22.BackColor = System.Drawing.Color.White
        Me.lblKyaku22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku22.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku22.Name = "lblKyaku22"
        Me.lblKyaku22.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku22.TabIndex = 19
        Me.lblKyaku22.Text = "12345"
        Me.lblKyaku22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu22
        '
        Me.lblKosu22.BackColor = System.Drawing.Color.White
        Me.lblKosu22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu22.Location = New System.Drawing.Point(52, 19)
        Me.lblKosu22.Name = "lblKosu22"
        Me.lblKosu22.Size = New System.Drawing.Size(49, 14)
        Me.lblKosu22.TabIndex = 20
        Me.lblKosu22.Text = "12345"
        Me.lblKosu22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei22
        '
        Me.lblUrkei22.BackColor = System.Drawing.Color.White
        Me.lblUrkei22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei22.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei22.Name = "lblUrkei22"
        Me.lblUrkei22.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei22.TabIndex = 21
        Me.lblUrkei22.Text = "12345"
        Me.lblUrkei22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori22
        '
        Me.lblSori22.BackColor = System.Drawing.Color.White
        Me.lblSori22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori22.Location = New System.Drawing.Point(17, 51)
        Me.lblSori22.Name = "lblSori22"
        Me.lblSori22.Size = New System.Drawing.Size(84, 14)
        Me.lblSori22.TabIndex = 22
        Me.lblSori22.Text = "123,123,123"
        Me.lblSori22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay22
        '
        Me.lblDay22.BackColor = System.Drawing.Color.White
        Me.lblDay22.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay22.Location = New System.Drawing.Point(1, 3)
        Me.lblDay22.Name = "lblDay22"
        Me.lblDay22.Size = New System.Drawing.Size(28, 16)
        Me.lblDay22.TabIndex = 23
        Me.lblDay22.Text = "31"
        Me.lblDay22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku29
        '
        Me.lblKyaku29.BackColor = System.Drawing.Color.White
        Me.lblKyaku29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku29.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku29.Name = "lblKyaku29"
        Me.lblKyaku29.Size = New System.Drawing.Size(66, 14)
        Me.lblKyaku29.TabIndex = 25
        Me.lblKyaku29.Text = "12345"
        Me.lblKyaku29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu29
        '
        Me.lblKosu29.BackColor = System.Drawing.Color.White
        Me.lblKosu29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu29.Location = New System.Drawing.Point(54, 19)
        Me.lblKosu29.Name = "lblKosu29"
        Me.lblKosu29.Size = New System.Drawing.Size(47, 14)
        Me.lblKosu29.TabIndex = 26
        Me.lblKosu29.Text = "12345"
        Me.lblKosu29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei29
        '
        Me.lblUrkei29.BackColor = System.Drawing.Color.White
        Me.lblUrkei29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei29.Location = New System.Drawing.Point(17, 35)
        Me.lblUrkei29.Name = "lblUrkei29"
        Me.lblUrkei29.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei29.TabIndex = 27
        Me.lblUrkei29.Text = "12345"
        Me.lblUrkei29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSori29
        '
        Me.lblSori29.BackColor = System.Drawing.Color.White
        Me.lblSori29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori29.Location = New System.Drawing.Point(17, 51)
        Me.lblSori29.Name = "lblSori29"
        Me.lblSori29.Size = New System.Drawing.Size(84, 14)
        Me.lblSori29.TabIndex = 28
        Me.lblSori29.Text = "123,123,123"
        Me.lblSori29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay29
        '
        Me.lblDay29.BackColor = System.Drawing.Color.White
        Me.lblDay29.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay29.Location = New System.Drawing.Point(1, 3)
        Me.lblDay29.Name = "lblDay29"
        Me.lblDay29.Size = New System.Drawing.Size(28, 16)
        Me.lblDay29.TabIndex = 29
        Me.lblDay29.Text = "31"
        Me.lblDay29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKyaku36
        '
        Me.lblKyaku36.BackColor = System.Drawing.Color.White
        Me.lblKyaku36.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku36.Location = New System.Drawing.Point(35, 3)
        Me.lblKyaku36.Name = "lblKyaku36"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
