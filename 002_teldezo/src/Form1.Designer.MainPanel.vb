Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        CType(Me.點數試算指定總點數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.點數試算定時秒NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage16.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        CType(Me.CP比值平衡法新賣點數小NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP比值平衡法智能下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP比值平衡法智能口數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP比值平衡法智能上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox27.SuspendLayout()
        CType(Me.CP比值平衡法保證金不足趴NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP比值平衡法保證金不足錢NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        CType(Me.CP比值平衡法不下總量低於NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.CP比值平衡法AI智能上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP比值平衡法AI智能下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP比值平衡法下單間距秒數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP比值平衡法不介於3口數bNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP比值平衡法不介於3口數aNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP比值平衡法不介於3上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP比值平衡法不介於3下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP比值平衡法不介於2口數bNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP比值平衡法不介於2口數aNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP比值平衡法不介於2上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP比值平衡法不介於2下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP比值平衡法不介於1口數bNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP比值平衡法不介於1口數aNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP比值平衡法不介於1上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP比值平衡法不介於1下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP比值平衡法日盤刪單秒數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage20.SuspendLayout()
        Me.Panel15.SuspendLayout()
        CType(Me.雙賣建倉時間價值小於秒NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.雙賣建倉時間價值大於秒NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.雙賣建倉時間價值小於值NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.雙賣建倉時間價值大於值NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox28.SuspendLayout()
        CType(Me.雙賣建倉保證金不足趴NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.雙賣建倉保證金不足錢NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        CType(Me.雙賣建倉點數均高點NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.雙賣建倉秒數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.雙賣建倉口數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        CType(Me.雙賣建倉上限點數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        CType(Me.雙賣建倉下限點數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        CType(Me.雙買建倉點數均低點NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.雙買建倉秒數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.雙買建倉口數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox41.SuspendLayout()
        CType(Me.雙買建倉上限點數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox42.SuspendLayout()
        CType(Me.雙買建倉下限點數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage21.SuspendLayout()
        Me.Panel16.SuspendLayout()
        CType(Me.穩步清倉時間價值小於秒NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.穩步清倉時間價值大於秒NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.穩步清倉時間價值小於值NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.穩步清倉時間價值大於值NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.穩步清倉獲利率持續秒NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.穩步清倉獲利率低於NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.穩步清倉獲利率高於NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.穩步清倉不處理點NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox19.SuspendLayout()
        CType(Me.穩步清倉點數均低點NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.穩步清倉秒數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.穩步清倉口數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage22.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        CType(Me.指定清倉1上限履約價NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.指定清倉1上限點數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.指定清倉1下限履約價NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.指定清倉1下限點數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.指定清倉1秒數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.指定清倉1口數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage23.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.指定清倉2上限履約價NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.指定清倉2上限點數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.指定清倉2下限履約價NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.指定清倉2下限點數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.指定清倉2秒數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.指定清倉2口數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage24.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        CType(Me.指定清倉3上限履約價NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.指定清倉3上限點數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox22.SuspendLayout()
        CType(Me.指定清倉3下限履約價NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.指定清倉3下限點數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.指定清倉3秒數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.指定清倉3口數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.花式下單顯示列數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單已跑次數20NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單倒數計時20NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單保證金20NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單次數20NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單間隔秒20NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單口數20NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單已跑次數19NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單倒數計時19NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單保證金19NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單次數19NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單間隔秒19NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單口數19NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單已跑次數18NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單倒數計時18NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單保證金18NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單次數18NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單間隔秒18NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單口數18NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單已跑次數17NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單倒數計時17NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單保證金17NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單次數17NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單間隔秒17NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單口數17NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單已跑次數16NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單倒數計時16NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單保證金16NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單次數16NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單間隔秒16NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單口數16NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單已跑次數15NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單倒數計時15NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單保證金15NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單次數15NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單間隔秒15NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單口數15NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單已跑次數14NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單倒數計時14NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單保證金14NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單次數14NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單間隔秒14NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單口數14NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單已跑次數13NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單倒數計時13NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單保證金13NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單次數13NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單間隔秒13NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單口數13NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單已跑次數12NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單倒數計時12NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單保證金12NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單次數12NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單間隔秒12NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單口數12NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單已跑次數11NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單倒數計時11NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單保證金11NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單次數11NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單間隔秒11NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單口數11NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單已跑次數10NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單倒數計時10NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單保證金10NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單次數10NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單間隔秒10NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單口數10NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單已跑次數9NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單倒數計時9NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單保證金9NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單次數9NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單間隔秒9NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單口數9NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單已跑次數8NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單倒數計時8NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單保證金8NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單次數8NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單間隔秒8NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單口數8NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單已跑次數7NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單倒數計時7NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單保證金7NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單次數7NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單間隔秒7NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單口數7NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單已跑次數6NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單倒數計時6NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單保證金6NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單次數6NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單間隔秒6NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單口數6NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單已跑次數5NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單倒數計時5NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單保證金5NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單次數5NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單間隔秒5NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單口數5NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單已跑次數4NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單倒數計時4NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單保證金4NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單次數4NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單間隔秒4NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單口數4NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單已跑次數3NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單倒數計時3NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單保證金3NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單次數3NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單間隔秒3NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單口數3NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單已跑次數2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單倒數計時2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單保證金2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單次數2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單間隔秒2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單口數2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單已跑次數1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單倒數計時1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單保證金1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單次數1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單間隔秒1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單口數1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單刪單秒數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.花式下單2顯示列數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2已跑次數20NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2倒數計時20NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2保證金20NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2次數20NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2間隔秒20NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2口數20NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2已跑次數19NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2倒數計時19NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2保證金19NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2次數19NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2間隔秒19NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2口數19NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2已跑次數18NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2倒數計時18NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2保證金18NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2次數18NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2間隔秒18NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2口數18NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2已跑次數17NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2倒數計時17NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2保證金17NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2次數17NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2間隔秒17NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2口數17NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2已跑次數16NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2倒數計時16NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2保證金16NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2次數16NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2間隔秒16NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2口數16NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2已跑次數15NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2倒數計時15NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2保證金15NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2次數15NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2間隔秒15NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2口數15NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2已跑次數14NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2倒數計時14NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2保證金14NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2次數14NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2間隔秒14NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2口數14NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2已跑次數13NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2倒數計時13NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2保證金13NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2次數13NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2間隔秒13NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2口數13NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2已跑次數12NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2倒數計時12NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2保證金12NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2次數12NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2間隔秒12NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2口數12NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2已跑次數11NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2倒數計時11NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2保證金11NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2次數11NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2間隔秒11NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2口數11NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2已跑次數10NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2倒數計時10NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2保證金10NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2次數10NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2間隔秒10NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2口數10NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2已跑次數9NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2倒數計時9NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2保證金9NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2次數9NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2間隔秒9NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2口數9NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2已跑次數8NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2倒數計時8NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2保證金8NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2次數8NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2間隔秒8NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2口數8NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2已跑次數7NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2倒數計時7NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2保證金7NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2次數7NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2間隔秒7NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2口數7NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2已跑次數6NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2倒數計時6NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2保證金6NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2次數6NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2間隔秒6NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2口數6NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2已跑次數5NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2倒數計時5NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2保證金5NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2次數5NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2間隔秒5NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2口數5NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2已跑次數4NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2倒數計時4NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2保證金4NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2次數4NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2間隔秒4NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2口數4NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2已跑次數3NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2倒數計時3NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2保證金3NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2次數3NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2間隔秒3NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2口數3NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2已跑次數2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2倒數計時2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2保證金2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2次數2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2間隔秒2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2口數2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2已跑次數1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2倒數計時1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2保證金1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2次數1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2間隔秒1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2口數1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.花式下單2刪單秒數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        Me.Panel14.SuspendLayout()
        CType(Me.加碼策略振幅NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略已跑次數10NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略倒數計時10NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略保證金10NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略次數10NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略間隔秒10NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略口數10NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略已跑次數9NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略倒數計時9NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略保證金9NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略次數9NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略間隔秒9NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略口數9NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略已跑次數8NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略倒數計時8NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略保證金8NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略次數8NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略間隔秒8NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略口數8NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略已跑次數7NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略倒數計時7NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略保證金7NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略次數7NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略間隔秒7NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略口數7NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略已跑次數6NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略倒數計時6NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略保證金6NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略次數6NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略間隔秒6NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略口數6NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略已跑次數5NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略倒數計時5NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略保證金5NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略次數5NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略間隔秒5NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略口數5NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略已跑次數4NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略倒數計時4NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略保證金4NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略次數4NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略間隔秒4NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略口數4NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略已跑次數3NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略倒數計時3NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略保證金3NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略次數3NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略間隔秒3NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略口數3NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略已跑次數2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略倒數計時2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略保證金2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略次數2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略間隔秒2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略口數2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略已跑次數1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略倒數計時1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略保證金1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略次數1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略間隔秒1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略口數1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略刪單秒數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        Me.Panel17.SuspendLayout()
        CType(Me.減碼策略振幅NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略已跑次數10NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略倒數計時10NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略保證金10NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略次數10NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略間隔秒10NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略口數10NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略已跑次數9NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略倒數計時9NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略保證金9NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略次數9NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略間隔秒9NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略口數9NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略已跑次數8NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略倒數計時8NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略保證金8NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略次數8NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略間隔秒8NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略口數8NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略已跑次數7NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略倒數計時7NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略保證金7NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略次數7NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略間隔秒7NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略口數7NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略已跑次數6NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略倒數計時6NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略保證金6NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略次數6NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略間隔秒6NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略口數6NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略已跑次數5NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略倒數計時5NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略保證金5NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略次數5NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略間隔秒5NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略口數5NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略已跑次數4NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略倒數計時4NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略保證金4NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略次數4NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略間隔秒4NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略口數4NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略已跑次數3NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略倒數計時3NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略保證金3NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略次數3NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略間隔秒3NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略口數3NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略已跑次數2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略倒數計時2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略保證金2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略次數2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略間隔秒2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略口數2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略已跑次數1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略倒數計時1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略保證金1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略次數1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略間隔秒1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略口數1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略刪單秒數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        Me.Panel18.SuspendLayout()
        CType(Me.閃電清倉AI智能上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.閃電清倉AI智能下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox29.SuspendLayout()
        CType(Me.閃電清倉上限履約價NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.閃電清倉上限點數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox30.SuspendLayout()
        CType(Me.閃電清倉下限履約價NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.閃電清倉下限點數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox31.SuspendLayout()
        CType(Me.閃電清倉秒數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.閃電清倉口數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage17.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        CType(Me.加碼策略2下限點數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox35.SuspendLayout()
        CType(Me.加碼策略2保證金不足趴NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略2保證金不足錢NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略2點數均高點NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox36.SuspendLayout()
        CType(Me.加碼策略2上限點數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略2口數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略2秒數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略2振幅NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.加碼策略2刪單秒數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage25.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        CType(Me.減碼策略2不處理點NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略2點數均低點NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略2秒數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略2口數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略2振幅NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.減碼策略2刪單秒數NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.頁面比例2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.頁面比例1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'MemoryTimer
        '
        Me.MemoryTimer.Interval = 30000
        '
        'checkMarginTimer
        '
        Me.checkMarginTimer.Interval = 1100
        '
        'Call總點數Timer
        '
        Me.Call總點數Timer.Interval = 250
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LocalTimeLabel)
        Me.GroupBox1.Controls.Add(Me.ServerTimeLabel)
        Me.GroupBox1.Controls.Add(Me.SimpleLogRichTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(206, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(312, 100)
        Me.GroupBox1.TabIndex = 46
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "訊息區"
        '
        'LocalTimeLabel
        '
        Me.LocalTimeLabel.AutoSize = True
        Me.LocalTimeLabel.Location = New System.Drawing.Point(69, 0)
        Me.LocalTimeLabel.Name = "LocalTimeLabel"
        Me.LocalTimeLabel.Size = New System.Drawing.Size(81, 12)
        Me.LocalTimeLabel.TabIndex = 45
        Me.LocalTimeLabel.Text = "LocalTimeLabel"
        '
        'ServerTimeLabel
        '
        Me.ServerTimeLabel.AutoSize = True
        Me.ServerTimeLabel.Location = New System.Drawing.Point(178, 0)
        Me.ServerTimeLabel.Name = "ServerTimeLabel"
        Me.ServerTimeLabel.Size = New System.Drawing.Size(71, 12)
        Me.ServerTimeLabel.TabIndex = 45
        Me.ServerTimeLabel.Text = "Server Time : "
        '
        'SimpleLogRichTextBox
        '
        Me.SimpleLogRichTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleLogRichTextBox.Location = New System.Drawing.Point(3, 18)
        Me.SimpleLogRichTextBox.Name = "SimpleLogRichTextBox"
        Me.SimpleLogRichTextBox.ReadOnly = True
        Me.SimpleLogRichTextBox.Size = New System.Drawing.Size(306, 79)
        Me.SimpleLogRichTextBox.TabIndex = 1
        Me.SimpleLogRichTextBox.Text = ""
        '
        'CallPointLabel
        '
        Me.CallPointLabel.AutoSize = True
        Me.CallPointLabel.Font = New System.Drawing.Font("新細明體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CallPointLabel.ForeColor = System.Drawing.Color.Navy
        Me.CallPointLabel.Location = New System.Drawing.Point(538, 15)
        Me.CallPointLabel.Name = "CallPointLabel"
        Me.CallPointLabel.Size = New System.Drawing.Size(82, 15)
        Me.CallPointLabel.TabIndex = 67
        Me.CallPointLabel.Text = "買權點數："
        '
        'PutPointLabel
        '
        Me.PutPointLabel.AutoSize = True
        Me.PutPointLabel.Font = New System.Drawing.Font("新細明體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.PutPointLabel.ForeColor = System.Drawing.Color.Navy
        Me.PutPointLabel.Location = New System.Drawing.Point(705, 15)
        Me.PutPointLabel.Name = "PutPointLabel"
        Me.PutPointLabel.Size = New System.Drawing.Size(82, 15)
        Me.PutPointLabel.TabIndex = 68
        Me.PutPointLabel.Text = "賣權點數："
        '
        'CallDeltaLabel
        '
        Me.CallDeltaLabel.AutoSize = True
        Me.CallDeltaLabel.Font = New System.Drawing.Font("新細明體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CallDeltaLabel.ForeColor = System.Drawing.Color.Navy
        Me.CallDeltaLabel.Location = New System.Drawing.Point(538, 41)
        Me.CallDeltaLabel.Name = "CallDeltaLabel"
        Me.CallDeltaLabel.Size = New System.Drawing.Size(82, 15)
        Me.CallDeltaLabel.TabIndex = 69
        Me.CallDeltaLabel.Text = "買權Delta："
        '
        'PutDeltaLabel
        '
        Me.PutDeltaLabel.AutoSize = True
        Me.PutDeltaLabel.Font = New System.Drawing.Font("新細明體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.PutDeltaLabel.ForeColor = System.Drawing.Color.Navy
        Me.PutDeltaLabel.Location = New System.Drawing.Point(705, 41)
        Me.PutDeltaLabel.Name = "PutDeltaLabel"
        Me.PutDeltaLabel.Size = New System.Drawing.Size(82, 15)
        Me.PutDeltaLabel.TabIndex = 70
        Me.PutDeltaLabel.Text = "賣權Delta："
        '
        'TotalPointLabel
        '
        Me.TotalPointLabel.AutoSize = True
        Me.TotalPointLabel.Font = New System.Drawing.Font("新細明體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TotalPointLabel.ForeColor = System.Drawing.Color.Maroon
        Me.TotalPointLabel.Location = New System.Drawing.Point(862, 15)
        Me.TotalPointLabel.Name = "TotalPointLabel"
        Me.TotalPointLabel.Size = New System.Drawing.Size(67, 15)
        Me.TotalPointLabel.TabIndex = 71
        Me.TotalPointLabel.Text = "總點數："
        '
        'TotalDeltaLabel
        '
        Me.TotalDeltaLabel.AutoSize = True
        Me.TotalDeltaLabel.Font = New System.Drawing.Font("新細明體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TotalDeltaLabel.ForeColor = System.Drawing.Color.Maroon
        Me.TotalDeltaLabel.Location = New System.Drawing.Point(862, 41)
        Me.TotalDeltaLabel.Name = "TotalDeltaLabel"
        Me.TotalDeltaLabel.Size = New System.Drawing.Size(67, 15)
        Me.TotalDeltaLabel.TabIndex = 72
        Me.TotalDeltaLabel.Text = "總Delta："
        '
        'CallRatioLabel
        '
        Me.CallRatioLabel.AutoSize = True
        Me.CallRatioLabel.Font = New System.Drawing.Font("新細明體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CallRatioLabel.ForeColor = System.Drawing.Color.Fuchsia
        Me.CallRatioLabel.Location = New System.Drawing.Point(999, 15)
        Me.CallRatioLabel.Name = "CallRatioLabel"
        Me.CallRatioLabel.Size = New System.Drawing.Size(82, 15)
        Me.CallRatioLabel.TabIndex = 73
        Me.CallRatioLabel.Text = "買權比例："
        '
        'FutOILabel
        '
        Me.FutOILabel.AutoSize = True
        Me.FutOILabel.Font = New System.Drawing.Font("新細明體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.FutOILabel.ForeColor = System.Drawing.Color.Purple
        Me.FutOILabel.Location = New System.Drawing.Point(1141, 15)
        Me.FutOILabel.Name = "FutOILabel"
        Me.FutOILabel.Size = New System.Drawing.Size(112, 15)
        Me.FutOILabel.TabIndex = 74
        Me.FutOILabel.Text = "期貨持倉口數："
        '
        'CostsLabel
        '
        Me.CostsLabel.AutoSize = True
        Me.CostsLabel.Font = New System.Drawing.Font("新細明體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CostsLabel.ForeColor = System.Drawing.Color.Purple
        Me.CostsLabel.Location = New System.Drawing.Point(1317, 15)
        Me.CostsLabel.Name = "CostsLabel"
        Me.CostsLabel.Size = New System.Drawing.Size(67, 15)
        Me.CostsLabel.TabIndex = 75
        Me.CostsLabel.Text = "手續費："
        '
        'TimeValueLabel
        '
        Me.TimeValueLabel.AutoSize = True
        Me.TimeValueLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TimeValueLabel.Font = New System.Drawing.Font("新細明體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TimeValueLabel.ForeColor = System.Drawing.Color.Purple
        Me.TimeValueLabel.Location = New System.Drawing.Point(1141, 41)
        Me.TimeValueLabel.Name = "TimeValueLabel"
        Me.TimeValueLabel.Size = New System.Drawing.Size(82, 15)
        Me.TimeValueLabel.TabIndex = 76
        Me.TimeValueLabel.Text = "時間價值："
        '
        'DepositLabel
        '
        Me.DepositLabel.AutoSize = True
        Me.DepositLabel.Font = New System.Drawing.Font("新細明體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DepositLabel.ForeColor = System.Drawing.Color.Purple
        Me.DepositLabel.Location = New System.Drawing.Point(1317, 41)
        Me.DepositLabel.Name = "DepositLabel"
        Me.DepositLabel.Size = New System.Drawing.Size(67, 15)
        Me.DepositLabel.TabIndex = 77
        Me.DepositLabel.Text = "存提款："
        Me.DepositLabel.Visible = False
        '
        'MaintanceRateLabel
        '
        Me.MaintanceRateLabel.AutoSize = True
        Me.MaintanceRateLabel.Font = New System.Drawing.Font("新細明體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MaintanceRateLabel.ForeColor = System.Drawing.Color.Purple
        Me.MaintanceRateLabel.Location = New System.Drawing.Point(1317, 41)
        Me.MaintanceRateLabel.Name = "MaintanceRateLabel"
        Me.MaintanceRateLabel.Size = New System.Drawing.Size(67, 15)
        Me.MaintanceRateLabel.TabIndex = 78
        Me.MaintanceRateLabel.Text = "維持率："
        '
        'StartMarginLabel
        '
        Me.StartMarginLabel.AutoSize = True
        Me.StartMarginLabel.Font = New System.Drawing.Font("新細明體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.StartMarginLabel.ForeColor = System.Drawing.Color.Navy
        Me.StartMarginLabel.Location = New System.Drawing.Point(538, 66)
        Me.StartMarginLabel.Name = "StartMarginLabel"
        Me.StartMarginLabel.Size = New System.Drawing.Size(82, 15)
        Me.StartMarginLabel.TabIndex = 79
        Me.StartMarginLabel.Text = "起始資金："
        '
        'ProfitRateLabel
        '
        Me.ProfitRateLabel.AutoSize = True
        Me.ProfitRateLabel.Font = New System.Drawing.Font("新細明體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ProfitRateLabel.ForeColor = System.Drawing.Color.Navy
        Me.ProfitRateLabel.Location = New System.Drawing.Point(705, 66)
        Me.ProfitRateLabel.Name = "ProfitRateLabel"
        Me.ProfitRateLabel.Size = New System.Drawing.Size(67, 15)
        Me.ProfitRateLabel.TabIndex = 80
        Me.ProfitRateLabel.Text = "獲利率："
        '
        'ProfitLabel
        '
        Me.ProfitLabel.AutoSize = True
        Me.ProfitLabel.Font = New System.Drawing.Font("新細明體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ProfitLabel.ForeColor = System.Drawing.Color.Navy
        Me.ProfitLabel.Location = New System.Drawing.Point(862, 66)
        Me.ProfitLabel.Name = "ProfitLabel"
        Me.ProfitLabel.Size = New System.Drawing.Size(82, 15)
        Me.ProfitLabel.TabIndex = 81
        Me.ProfitLabel.Text = "獲利金額："
        '
        'IndexLabel
        '
        Me.IndexLabel.AutoSize = True
    End Sub

End Class
