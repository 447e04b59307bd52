Partial Public Class F_MAIN
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()

        Me.염색ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.배색ToolStripMenuItem1, Me.연폭미싱ToolStripMenuItem1, Me.터닝ToolStripMenuItem1, Me.생지개폭ToolStripMenuItem1, Me.프리세팅ToolStripMenuItem1, Me.생지피치ToolStripMenuItem, Me.생지핀기모ToolStripMenuItem, Me.물세팅ToolStripMenuItem1, Me.봉침ToolStripMenuItem1, Me.쇼핑ToolStripMenuItem1, Me.포염ToolStripMenuItem1, Me.PSDToolStripMenuItem, Me.TENTER1PToolStripMenuItem, Me.CSDToolStripMenuItem, Me.DDBSDToolStripMenuItem, Me.개폭탈수ToolStripMenuItem1, Me.유연탈수ToolStripMenuItem1, Me.건조ToolStripMenuItem1, Me.텐타1ToolStripMenuItem, Me.덤블1ToolStripMenuItem, Me.피치기모1ToolStripMenuItem, Me.핀기모1ToolStripMenuItem, Me.샤링1ToolStripMenuItem, Me.텐타12ToolStripMenuItem, Me.덤블12ToolStripMenuItem, Me.튜브컴팩1ToolStripMenuItem, Me.오픈컴팩1ToolStripMenuItem})
        Me.염색ToolStripMenuItem.Name = "염색ToolStripMenuItem"
        Me.염색ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.염색ToolStripMenuItem.Text = "염색"
        '
        '배색ToolStripMenuItem1
        '
        Me.배색ToolStripMenuItem1.Name = "배색ToolStripMenuItem1"
        Me.배색ToolStripMenuItem1.Size = New System.Drawing.Size(138, 22)
        Me.배색ToolStripMenuItem1.Text = "배색"
        '
        '연폭미싱ToolStripMenuItem1
        '
        Me.연폭미싱ToolStripMenuItem1.Name = "연폭미싱ToolStripMenuItem1"
        Me.연폭미싱ToolStripMenuItem1.Size = New System.Drawing.Size(138, 22)
        Me.연폭미싱ToolStripMenuItem1.Text = "연폭미싱"
        '
        '터닝ToolStripMenuItem1
        '
        Me.터닝ToolStripMenuItem1.Name = "터닝ToolStripMenuItem1"
        Me.터닝ToolStripMenuItem1.Size = New System.Drawing.Size(138, 22)
        Me.터닝ToolStripMenuItem1.Text = "터닝"
        '
        '생지개폭ToolStripMenuItem1
        '
        Me.생지개폭ToolStripMenuItem1.Name = "생지개폭ToolStripMenuItem1"
        Me.생지개폭ToolStripMenuItem1.Size = New System.Drawing.Size(138, 22)
        Me.생지개폭ToolStripMenuItem1.Text = "생지개폭"
        '
        '프리세팅ToolStripMenuItem1
        '
        Me.프리세팅ToolStripMenuItem1.Name = "프리세팅ToolStripMenuItem1"
        Me.프리세팅ToolStripMenuItem1.Size = New System.Drawing.Size(138, 22)
        Me.프리세팅ToolStripMenuItem1.Text = "생지텐타"
        '
        '생지피치ToolStripMenuItem
        '
        Me.생지피치ToolStripMenuItem.Name = "생지피치ToolStripMenuItem"
        Me.생지피치ToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.생지피치ToolStripMenuItem.Text = "생지피치"
        '
        '생지핀기모ToolStripMenuItem
        '
        Me.생지핀기모ToolStripMenuItem.Name = "생지핀기모ToolStripMenuItem"
        Me.생지핀기모ToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.생지핀기모ToolStripMenuItem.Text = "생지 핀기모"
        '
        '물세팅ToolStripMenuItem1
        '
        Me.물세팅ToolStripMenuItem1.Name = "물세팅ToolStripMenuItem1"
        Me.물세팅ToolStripMenuItem1.Size = New System.Drawing.Size(138, 22)
        Me.물세팅ToolStripMenuItem1.Text = "물세팅"
        '
        '봉침ToolStripMenuItem1
        '
        Me.봉침ToolStripMenuItem1.Name = "봉침ToolStripMenuItem1"
        Me.봉침ToolStripMenuItem1.Size = New System.Drawing.Size(138, 22)
        Me.봉침ToolStripMenuItem1.Text = "봉침"
        '
        '쇼핑ToolStripMenuItem1
        '
        Me.쇼핑ToolStripMenuItem1.Name = "쇼핑ToolStripMenuItem1"
        Me.쇼핑ToolStripMenuItem1.Size = New System.Drawing.Size(138, 22)
        Me.쇼핑ToolStripMenuItem1.Text = "쇼핑"
        '
        '포염ToolStripMenuItem1
        '
        Me.포염ToolStripMenuItem1.Name = "포염ToolStripMenuItem1"
        Me.포염ToolStripMenuItem1.Size = New System.Drawing.Size(138, 22)
        Me.포염ToolStripMenuItem1.Text = "포염"
        '
        'PSDToolStripMenuItem
        '
        Me.PSDToolStripMenuItem.Name = "PSDToolStripMenuItem"
        Me.PSDToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.PSDToolStripMenuItem.Text = "PSD"
        '
        'TENTER1PToolStripMenuItem
        '
        Me.TENTER1PToolStripMenuItem.Name = "TENTER1PToolStripMenuItem"
        Me.TENTER1PToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.TENTER1PToolStripMenuItem.Text = "TENTER1_P"
        '
        'CSDToolStripMenuItem
        '
        Me.CSDToolStripMenuItem.Name = "CSDToolStripMenuItem"
        Me.CSDToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.CSDToolStripMenuItem.Text = "CSD"
        '
        'DDBSDToolStripMenuItem
        '
        Me.DDBSDToolStripMenuItem.Name = "DDBSDToolStripMenuItem"
        Me.DDBSDToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.DDBSDToolStripMenuItem.Text = "D/D,BSD"
        '
        '개폭탈수ToolStripMenuItem1
        '
        Me.개폭탈수ToolStripMenuItem1.Name = "개폭탈수ToolStripMenuItem1"
        Me.개폭탈수ToolStripMenuItem1.Size = New System.Drawing.Size(138, 22)
        Me.개폭탈수ToolStripMenuItem1.Text = "개폭탈수"
        '
        '유연탈수ToolStripMenuItem1
        '
        Me.유연탈수ToolStripMenuItem1.Name = "유연탈수ToolStripMenuItem1"
        Me.유연탈수ToolStripMenuItem1.Size = New System.Drawing.Size(138, 22)
        Me.유연탈수ToolStripMenuItem1.Text = "유연탈수"
        '
        '건조ToolStripMenuItem1
        '
        Me.건조ToolStripMenuItem1.Name = "건조ToolStripMenuItem1"
        Me.건조ToolStripMenuItem1.Size = New System.Drawing.Size(138, 22)
        Me.건조ToolStripMenuItem1.Text = "건조"
        '
        '텐타1ToolStripMenuItem
        '
        Me.텐타1ToolStripMenuItem.Name = "텐타1ToolStripMenuItem"
        Me.텐타1ToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.텐타1ToolStripMenuItem.Text = "텐타1-1"
        '
        '덤블1ToolStripMenuItem
        '
        Me.덤블1ToolStripMenuItem.Name = "덤블1ToolStripMenuItem"
        Me.덤블1ToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.덤블1ToolStripMenuItem.Text = "덤블1-1"
        '
        '피치기모1ToolStripMenuItem
        '
        Me.피치기모1ToolStripMenuItem.Name = "피치기모1ToolStripMenuItem"
        Me.피치기모1ToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.피치기모1ToolStripMenuItem.Text = "피치 기모1"
        '
        '핀기모1ToolStripMenuItem
        '
        Me.핀기모1ToolStripMenuItem.Name = "핀기모1ToolStripMenuItem"
        Me.핀기모1ToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.핀기모1ToolStripMenuItem.Text = "핀기모1"
        '
        '샤링1ToolStripMenuItem
        '
        Me.샤링1ToolStripMenuItem.Name = "샤링1ToolStripMenuItem"
        Me.샤링1ToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.샤링1ToolStripMenuItem.Text = "샤링1"
        '
        '텐타12ToolStripMenuItem
        '
        Me.텐타12ToolStripMenuItem.Name = "텐타12ToolStripMenuItem"
        Me.텐타12ToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.텐타12ToolStripMenuItem.Text = "텐타1-2"
        '
        '덤블12ToolStripMenuItem
        '
        Me.덤블12ToolStripMenuItem.Name = "덤블12ToolStripMenuItem"
        Me.덤블12ToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.덤블12ToolStripMenuItem.Text = "덤블1-2"
        '
        '튜브컴팩1ToolStripMenuItem
        '
        Me.튜브컴팩1ToolStripMenuItem.Name = "튜브컴팩1ToolStripMenuItem"
        Me.튜브컴팩1ToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.튜브컴팩1ToolStripMenuItem.Text = "튜브컴팩1"
        '
        '오픈컴팩1ToolStripMenuItem
        '
        Me.오픈컴팩1ToolStripMenuItem.Name = "오픈컴팩1ToolStripMenuItem"
        Me.오픈컴팩1ToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.오픈컴팩1ToolStripMenuItem.Text = "오픈컴팩1"
        '
        '나염ToolStripMenuItem2
        '
        Me.나염ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.나염ToolStripMenuItem3, Me.증열ToolStripMenuItem1, Me.수세ToolStripMenuItem1, Me.텐타2ToolStripMenuItem, Me.덤블2ToolStripMenuItem, Me.피치기모2ToolStripMenuItem, Me.핀기모2ToolStripMenuItem, Me.샤링2ToolStripMenuItem, Me.텐타22ToolStripMenuItem, Me.덤블22ToolStripMenuItem, Me.오픈컴팩2ToolStripMenuItem1})
        Me.나염ToolStripMenuItem2.Name = "나염ToolStripMenuItem2"
        Me.나염ToolStripMenuItem2.Size = New System.Drawing.Size(154, 22)
        Me.나염ToolStripMenuItem2.Text = "나염"
        '
        '나염ToolStripMenuItem3
        '
        Me.나염ToolStripMenuItem3.Name = "나염ToolStripMenuItem3"
        Me.나염ToolStripMenuItem3.Size = New System.Drawing.Size(152, 22)
        Me.나염ToolStripMenuItem3.Text = "나염"
        '
        '증열ToolStripMenuItem1
        '
        Me.증열ToolStripMenuItem1.Name = "증열ToolStripMenuItem1"
        Me.증열ToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.증열ToolStripMenuItem1.Text = "증열"
        '
        '수세ToolStripMenuItem1
        '
        Me.수세ToolStripMenuItem1.Name = "수세ToolStripMenuItem1"
        Me.수세ToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.수세ToolStripMenuItem1.Text = "수세"
        '
        '텐타2ToolStripMenuItem
        '
        Me.텐타2ToolStripMenuItem.Name = "텐타2ToolStripMenuItem"
        Me.텐타2ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.텐타2ToolStripMenuItem.Text = "텐타2-1"
        '
        '덤블2ToolStripMenuItem
        '
        Me.덤블2ToolStripMenuItem.Name = "덤블2ToolStripMenuItem"
        Me.덤블2ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.덤블2ToolStripMenuItem.Text = "덤블2-1"
        '
        '피치기모2ToolStripMenuItem
        '
        Me.피치기모2ToolStripMenuItem.Name = "피치기모2ToolStripMenuItem"
        Me.피치기모2ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.피치기모2ToolStripMenuItem.Text = "피치 기모2"
        '
        '핀기모2ToolStripMenuItem
        '
        Me.핀기모2ToolStripMenuItem.Name = "핀기모2ToolStripMenuItem"
        Me.핀기모2ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.핀기모2ToolStripMenuItem.Text = "핀기모2"
        '
        '샤링2ToolStripMenuItem
        '
        Me.샤링2ToolStripMenuItem.Name = "샤링2ToolStripMenuItem"
        Me.샤링2ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.샤링2ToolStripMenuItem.Text = "샤링2"
        '
        '텐타22ToolStripMenuItem
        '
        Me.텐타22ToolStripMenuItem.Name = "텐타22ToolStripMenuItem"
        Me.텐타22ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.텐타22ToolStripMenuItem.Text = "텐타2-2"
        '
        '덤블22ToolStripMenuItem
        '
        Me.덤블22ToolStripMenuItem.Name = "덤블22ToolStripMenuItem"
        Me.덤블22ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.덤블22ToolStripMenuItem.Text = "덤블2-2"
        '
        '오픈컴팩2ToolStripMenuItem1
        '
        Me.오픈컴팩2ToolStripMenuItem1.Name = "오픈컴팩2ToolStripMenuItem1"
        Me.오픈컴팩2ToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.오픈컴팩2ToolStripMenuItem1.Text = "오픈컴팩2"
        '
        '선적ToolStripMenuItem
        '
        Me.선적ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.선적ToolStripMenuItem1})
        Me.선적ToolStripMenuItem.Name = "선적ToolStripMenuItem"
        Me.선적ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.선적ToolStripMenuItem.Text = "선적"
        '
        '선적ToolStripMenuItem1
        '
        Me.선적ToolStripMenuItem1.Name = "선적ToolStripMenuItem1"
        Me.선적ToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.선적ToolStripMenuItem1.Text = "선적"
        '
        '공정관리ToolStripMenuItem
        '
        Me.공정관리ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.편직커버지ToolStripMenuItem, Me.염색커버지ToolStripMenuItem, Me.나염커버지ToolStripMenuItem, Me.기모커버지ToolStripMenuItem, Me.선적커버지ToolStripMenuItem, Me.전체커버지ToolStripMenuItem})
        Me.공정관리ToolStripMenuItem.Name = "공정관리ToolStripMenuItem"
        Me.공정관리ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.공정관리ToolStripMenuItem.Text = "공정관리"
        '
        '편직커버지ToolStripMenuItem
        '
        Me.편직커버지ToolStripMenuItem.Name = "편직커버지ToolStripMenuItem"
        Me.편직커버지ToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.편직커버지ToolStripMenuItem.Text = "편직 커버지"
        '
        '염색커버지ToolStripMenuItem
        '
        Me.염색커버지ToolStripMenuItem.Name = "염색커버지ToolStripMenuItem"
        Me.염색커버지ToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.염색커버지ToolStripMenuItem.Text = "염색 커버지"
        '
        '나염커버지ToolStripMenuItem
        '
        Me.나염커버지ToolStripMenuItem.Name = "나염커버지ToolStripMenuItem"
        Me.나염커버지ToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.나염커버지ToolStripMenuItem.Text = "나염 커버지"
        '
        '기모커버지ToolStripMenuItem
        '
        Me.기모커버지ToolStripMenuItem.Name = "기모커버지ToolStripMenuItem"
        Me.기모커버지ToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.기모커버지ToolStripMenuItem.Text = "기모 커버지"
        '
        '선적커버지ToolStripMenuItem
        '
        Me.선적커버지ToolStripMenuItem.Name = "선적커버지ToolStripMenuItem"
        Me.선적커버지ToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.선적커버지ToolStripMenuItem.Text = "선적 커버지"
        '
        '전체커버지ToolStripMenuItem
        '
        Me.전체커버지ToolStripMenuItem.Name = "전체커버지ToolStripMenuItem"
        Me.전체커버지ToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.전체커버지ToolStripMenuItem.Text = "전체 커버지"
        '
        '송장관리ToolStripMenuItem
        '
        Me.송장관리ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.편직ToolStripMenuItem3, Me.염색ToolStripMenuItem2, Me.나염ToolStripMenuItem4, Me.기모ToolStripMenuItem2, Me.종합ToolStripMenuItem1})
        Me.송장관리ToolStripMenuItem.Name = "송장관리ToolStripMenuItem"
        Me.송장관리ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.송장관리ToolStripMenuItem.Text = "송장관리"
        '
        '편직ToolStripMenuItem3
        '
        Me.편직ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M_ORD_CANCEL_KNITTING, Me.M_INPUT_RETURN_KNITTING, Me.M_INSERT_CARRY_KNITTING, Me.M_PROD_DEFECTIVE_KNITTING, Me.M_OUTPUT_CARRY_KNITTING, Me.M_DEPOSIT_CHARGE_KNITTING, Me.M_DEPOSIT_PAYMENT_KNITTING})
        Me.편직ToolStripMenuItem3.Name = "편직ToolStripMenuItem3"
        Me.편직ToolStripMenuItem3.Size = New System.Drawing.Size(98, 22)
        Me.편직ToolStripMenuItem3.Text = "편직"
        '
        'M_ORD_CANCEL_KNITTING
        '
        Me.M_ORD_CANCEL_KNITTING.Name = "M_ORD_CANCEL_KNITTING"
        Me.M_ORD_CANCEL_KNITTING.Size = New System.Drawing.Size(122, 22)
        Me.M_ORD_CANCEL_KNITTING.Text = "수주캔슬"
        '
        'M_INPUT_RETURN_KNITTING
        '
        Me.M_INPUT_RETURN_KNITTING.Name = "M_INPUT_RETURN_KNITTING"
        Me.M_INPUT_RETURN_KNITTING.Size = New System.Drawing.Size(122, 22)
        Me.M_INPUT_RETURN_KNITTING.Text = "입고반품"
        '
        'M_INSERT_CARRY_KNITTING
        '
        Me.M_INSERT_CARRY_KNITTING.Name = "M_INSERT_CARRY_KNITTING"
        Me.M_INSERT_CARRY_KNITTING.Size = New System.Drawing.Size(122, 22)
        Me.M_INSERT_CARRY_KNITTING.Text = "투입반입"
        '
        'M_PROD_DEFECTIVE_KNITTING
        '
        Me.M_PROD_DEFECTIVE_KNITTING.Name = "M_PROD_DEFECTIVE_KNITTING"
        Me.M_PROD_DEFECTIVE_KNITTING.Size = New System.Drawing.Size(122, 22)
        Me.M_PROD_DEFECTIVE_KNITTING.Text = "생산불량"
        '
        'M_OUTPUT_CARRY_KNITTING
        '
        Me.M_OUTPUT_CARRY_KNITTING.Name = "M_OUTPUT_CARRY_KNITTING"
        Me.M_OUTPUT_CARRY_KNITTING.Size = New System.Drawing.Size(122, 22)
        Me.M_OUTPUT_CARRY_KNITTING.Text = "출고반입"
        '
        'M_DEPOSIT_CHARGE_KNITTING
        '
        Me.M_DEPOSIT_CHARGE_KNITTING.Name = "M_DEPOSIT_CHARGE_KNITTING"
        Me.M_DEPOSIT_CHARGE_KNITTING.Size = New System.Drawing.Size(122, 22)
        Me.M_DEPOSIT_CHARGE_KNITTING.Text = "입금청구"
        '
        'M_DEPOSIT_PAYMENT_KNITTING
        '
        Me.M_DEPOSIT_PAYMENT_KNITTING.Name = "M_DEPOSIT_PAYMENT_KNITTING"
        Me.M_DEPOSIT_PAYMENT_KNITTING.Size = New System.Drawing.Size(122, 22)
        Me.M_DEPOSIT_PAYMENT_KNITTING.Text = "입금결제"
        '
        '염색ToolStripMenuItem2
        '
        Me.염색ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M_ORD_CANCEL_DYEING, Me.M_INPUT_RETURN_DYEING, Me.M_INSERT_CARRY_DYEING, Me.M_PROD_DEFECTIVE_DYEING, Me.M_OUTPUT_CARRY_DYEING, Me.M_DEPOSIT_CHARGE_DYEING, Me.M_DEPOSIT_PAYMENT_DYEING})
        Me.염색ToolStripMenuItem2.Name = "염색ToolStripMenuItem2"
        Me.염색ToolStripMenuItem2.Size = New System.Drawing.Size(98, 22)
        Me.염색ToolStripMenuItem2.Text = "염색"
        '
        'M_ORD_CANCEL_DYEING
        '
        Me.M_ORD_CANCEL_DYEING.Name = "M_ORD_CANCEL_DYEING"
        Me.M_ORD_CANCEL_DYEING.Size = New System.Drawing.Size(122, 22)
        Me.M_ORD_CANCEL_DYEING.Text = "수주캔슬"
        '
        'M_INPUT_RETURN_DYEING
        '
        Me.M_INPUT_RETURN_DYEING.Name = "M_INPUT_RETURN_DYEING"
        Me.M_INPUT_RETURN_DYEING.Size = New System.Drawing.Size(122, 22)
        Me.M_INPUT_RETURN_DYEING.Text = "입고반품"
        '
        'M_INSERT_CARRY_DYEING
        '
        Me.M_INSERT_CARRY_DYEING.Name = "M_INSERT_CARRY_DYEING"
        Me.M_INSERT_CARRY_DYEING.Size = New System.Drawing.Size(122, 22)
        Me.M_INSERT_CARRY_DYEING.Text = "투입반입"
        '
        'M_PROD_DEFECTIVE_DYEING
        '
        Me.M_PROD_DEFECTIVE_DYEING.Name = "M_PROD_DEFECTIVE_DYEING"
        Me.M_PROD_DEFECTIVE_DYEING.Size = New System.Drawing.Size(122, 22)
        Me.M_PROD_DEFECTIVE_DYEING.Text = "생산불량"
        '
        'M_OUTPUT_CARRY_DYEING
        '
        Me.M_OUTPUT_CARRY_DYEING.Name = "M_OUTPUT_CARRY_DYEING"
        Me.M_OUTPUT_CARRY_DYEING.Size = New System.Drawing.Size(122, 22)
        Me.M_OUTPUT_CARRY_DYEING.Text = "출고반입"
        '
        'M_DEPOSIT_CHARGE_DYEING
        '
        Me.M_DEPOSIT_CHARGE_DYEING.Name = "M_DEPOSIT_CHARGE_DYEING"
        Me.M_DEPOSIT_CHARGE_DYEING.Size = New System.Drawing.Size(122, 22)
        Me.M_DEPOSIT_CHARGE_DYEING.Text = "입금청구"
        '
        'M_DEPOSIT_PAYMENT_DYEING
        '
        Me.M_DEPOSIT_PAYMENT_DYEING.Name = "M_DEPOSIT_PAYMENT_DYEING"
        Me.M_DEPOSIT_PAYMENT_DYEING.Size = New System.Drawing.Size(122, 22)
        Me.M_DEPOSIT_PAYMENT_DYEING.Text = "입금결제"
        '
        '나염ToolStripMenuItem4
        '
        Me.나염ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M_ORD_CANCEL_PRINT, Me.M_INPUT_RETURN_PRINT, Me.M_INSERT_CARRY_PRINT, Me.M_PROD_DEFECTIVE_PRINT, Me.M_OUTPUT_CARRY_PRINT, Me.M_DEPOSIT_CHARGE_PRINT, Me.M_DEPOSIT_PAYMENT_PRINT})
        Me.나염ToolStripMenuItem4.Name = "나염ToolStripMenuItem4"
        Me.나염ToolStripMenuItem4.Size = New System.Drawing.Size(98, 22)
        Me.나염ToolStripMenuItem4.Text = "나염"
        '
        'M_ORD_CANCEL_PRINT
        '
        Me.M_ORD_CANCEL_PRINT.Name = "M_ORD_CANCEL_PRINT"
        Me.M_ORD_CANCEL_PRINT.Size = New System.Drawing.Size(122, 22)
        Me.M_ORD_CANCEL_PRINT.Text = "수주캔슬"
        '
        'M_INPUT_RETURN_PRINT
        '
        Me.M_INPUT_RETURN_PRINT.Name = "M_INPUT_RETURN_PRINT"
        Me.M_INPUT_RETURN_PRINT.Size = New System.Drawing.Size(122, 22)
        Me.M_INPUT_RETURN_PRINT.Text = "입고반품"
        '
        'M_INSERT_CARRY_PRINT
        '
        Me.M_INSERT_CARRY_PRINT.Name = "M_INSERT_CARRY_PRINT"
        Me.M_INSERT_CARRY_PRINT.Size = New System.Drawing.Size(122, 22)
        Me.M_INSERT_CARRY_PRINT.Text = "투입반입"
        '
        'M_PROD_DEFECTIVE_PRINT
        '
        Me.M_PROD_DEFECTIVE_PRINT.Name = "M_PROD_DEFECTIVE_PRINT"
        Me.M_PROD_DEFECTIVE_PRINT.Size = New System.Drawing.Size(122, 22)
        Me.M_PROD_DEFECTIVE_PRINT.Text = "생산불량"
        '
        'M_OUTPUT_CARRY_PRINT
        '
        Me.M_OUTPUT_CARRY_PRINT.Name = "M_OUTPUT_CARRY_PRINT"
        Me.M_OUTPUT_CARRY_PRINT.Size = New System.Drawing.Size(122, 22)
        Me.M_OUTPUT_CARRY_PRINT.Text = "출고반입"
        '
        'M_DEPOSIT_CHARGE_PRINT
        '
        Me.M_DEPOSIT_CHARGE_PRINT.Name = "M_DEPOSIT_CHARGE_PRINT"
        Me.M_DEPOSIT_CHARGE_PRINT.Size = New System.Drawing.Size(122, 22)
        Me.M_DEPOSIT_CHARGE_PRINT.Text = "입금청구"
        '
        'M_DEPOSIT_PAYMENT_PRINT
        '
        Me.M_DEPOSIT_PAYMENT_PRINT.Name = "M_DEPOSIT_PAYMENT_PRINT"
        Me.M_DEPOSIT_PAYMENT_PRINT.Size = New System.Drawing.Size(122, 22)
        Me.M_DEPOSIT_PAYMENT_PRINT.Text = "입금결제"
        '
        '기모ToolStripMenuItem2
        '
        Me.기모ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M_ORD_CANCEL_BRUSH, Me.M_INPUT_RETURN_BRUSH, Me.M_INSERT_CARRY_BRUSH, Me.M_PROD_DEFECTIVE_BRUSH, Me.M_OUTPUT_CARRY_BRUSH, Me.M_DEPOSIT_CHARGE_BRUSH, Me.M_DEPOSIT_PAYMENT_BRUSH})
        Me.기모ToolStripMenuItem2.Name = "기모ToolStripMenuItem2"
        Me.기모ToolStripMenuItem2.Size = New System.Drawing.Size(98, 22)
        Me.기모ToolStripMenuItem2.Text = "기모"
        '
        'M_ORD_CANCEL_BRUSH
        '
        Me.M_ORD_CANCEL_BRUSH.Name = "M_ORD_CANCEL_BRUSH"
        Me.M_ORD_CANCEL_BRUSH.Size = New System.Drawing.Size(122, 22)
        Me.M_ORD_CANCEL_BRUSH.Text = "수주캔슬"
        '
        'M_INPUT_RETURN_BRUSH
        '
        Me.M_INPUT_RETURN_BRUSH.Name = "M_INPUT_RETURN_BRUSH"
        Me.M_INPUT_RETURN_BRUSH.Size = New System.Drawing.Size(122, 22)
        Me.M_INPUT_RETURN_BRUSH.Text = "입고반품"
        '
        'M_INSERT_CARRY_BRUSH
        '
        Me.M_INSERT_CARRY_BRUSH.Name = "M_INSERT_CARRY_BRUSH"
        Me.M_INSERT_CARRY_BRUSH.Size = New System.Drawing.Size(122, 22)
        Me.M_INSERT_CARRY_BRUSH.Text = "투입반입"
        '
        'M_PROD_DEFECTIVE_BRUSH
        '
        Me.M_PROD_DEFECTIVE_BRUSH.Name = "M_PROD_DEFECTIVE_BRUSH"
        Me.M_PROD_DEFECTIVE_BRUSH.Size = New System.Drawing.Size(122, 22)
        Me.M_PROD_DEFECTIVE_BRUSH.Text = "생산불량"
        '
        'M_OUTPUT_CARRY_BRUSH
        '
        Me.M_OUTPUT_CARRY_BRUSH.Name = "M_OUTPUT_CARRY_BRUSH"
        Me.M_OUTPUT_CARRY_BRUSH.Size = New System.Drawing.Size(122, 22)
        Me.M_OUTPUT_CARRY_BRUSH.Text = "출고반입"
        '
        'M_DEPOSIT_CHARGE_BRUSH
        '
        Me.M_DEPOSIT_CHARGE_BRUSH.Name = "M_DEPOSIT_CHARGE_BRUSH"
        Me.M_DEPOSIT_CHARGE_BRUSH.Size = New System.Drawing.Size(122, 22)
        Me.M_DEPOSIT_CHARGE_BRUSH.Text = "입금청구"
        '
        'M_DEPOSIT_PAYMENT_BRUSH
        '
        Me.M_DEPOSIT_PAYMENT_BRUSH.Name = "M_DEPOSIT_PAYMENT_BRUSH"
        Me.M_DEPOSIT_PAYMENT_BRUSH.Size = New System.Drawing.Size(122, 22)
        Me.M_DEPOSIT_PAYMENT_BRUSH.Text = "입금결제"
        '
        '종합ToolStripMenuItem1
        '
        Me.종합ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M_ORD_CANCEL, Me.M_INPUT_RETURN, Me.M_INSERT_CARRY, Me.M_PROD_DEFECTIVE, Me.M_OUTPUT_CARRY, Me.M_DEPOSIT_CHARGE, Me.M_DEPOSIT_PAYMENT})
        Me.종합ToolStripMenuItem1.Name = "종합ToolStripMenuItem1"
        Me.종합ToolStripMenuItem1.Size = New System.Drawing.Size(98, 22)
        Me.종합ToolStripMenuItem1.Text = "종합"
        '
        'M_ORD_CANCEL
        '
        Me.M_ORD_CANCEL.Name = "M_ORD_CANCEL"
        Me.M_ORD_CANCEL.Size = New System.Drawing.Size(122, 22)
        Me.M_ORD_CANCEL.Text = "수주캔슬"
        '
        'M_INPUT_RETURN
        '
        Me.M_INPUT_RETURN.Name = "M_INPUT_RETURN"
        Me.M_INPUT_RETURN.Size = New System.Drawing.Size(122, 22)
        Me.M_INPUT_RETURN.Text = "입고반품"
        '
        'M_INSERT_CARRY
        '
        Me.M_INSERT_CARRY.Name = "M_INSERT_CARRY"
        Me.M_INSERT_CARRY.Size = New System.Drawing.Size(122, 22)
        Me.M_INSERT_CARRY.Text = "투입반입"
        '
        'M_PROD_DEFECTIVE
        '
        Me.M_PROD_DEFECTIVE.Name = "M_PROD_DEFECTIVE"
        Me.M_PROD_DEFECTIVE.Size = New System.Drawing.Size(122, 22)
        Me.M_PROD_DEFECTIVE.Text = "생산불량"
        '
        'M_OUTPUT_CARRY
        '
        Me.M_OUTPUT_CARRY.Name = "M_OUTPUT_CARRY"
        Me.M_OUTPUT_CARRY.Size = New System.Drawing.Size(122, 22)
        Me.M_OUTPUT_CARRY.Text = "출고반입"
        '
        'M_DEPOSIT_CHARGE
        '
        Me.M_DEPOSIT_CHARGE.Name = "M_DEPOSIT_CHARGE"
        Me.M_DEPOSIT_CHARGE.Size = New System.Drawing.Size(122, 22)
        Me.M_DEPOSIT_CHARGE.Text = "입금청구"
        '
        'M_DEPOSIT_PAYMENT
        '
        Me.M_DEPOSIT_PAYMENT.Name = "M_DEPOSIT_PAYMENT"
        Me.M_DEPOSIT_PAYMENT.Size = New System.Drawing.Size(122, 22)
        Me.M_DEPOSIT_PAYMENT.Text = "입금결제"
        '
        '수불관리수량ToolStripMenuItem
        '
        Me.수불관리수량ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.편직ToolStripMenuItem4, Me.염색ToolStripMenuItem3, Me.나염ToolStripMenuItem5, Me.기모ToolStripMenuItem3, Me.종합ToolStripMenuItem})
        Me.수불관리수량ToolStripMenuItem.Name = "수불관리수량ToolStripMenuItem"
        Me.수불관리수량ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.수불관리수량ToolStripMenuItem.Text = "수불관리(수량)"
        '
        '편직ToolStripMenuItem4
        '
        Me.편직ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M_ORDERS_SBQTY_KNITTING, Me.M_Y_F_INPUT_SBQTY_KNITTING, Me.M_Y_F_INSERT_SBQTY_KNITTING, Me.M_FABRIC_PROD_SBQTY_KNITTING, Me.M_FABRIC_OUTPUT_SBQTY_KNITTING, Me.M_Y_F_STOCK_SBQTY_KNITTING, Me.M_DEPOSIT_CHARGE_SBQTY_KNITTING, Me.M_OVERALL_SBQTY_KNITTING})
        Me.편직ToolStripMenuItem4.Name = "편직ToolStripMenuItem4"
        Me.편직ToolStripMenuItem4.Size = New System.Drawing.Size(98, 22)
        Me.편직ToolStripMenuItem4.Text = "편직"
        '
        'M_ORDERS_SBQTY_KNITTING
        '
        Me.M_ORDERS_SBQTY_KNITTING.Name = "M_ORDERS_SBQTY_KNITTING"
        Me.M_ORDERS_SBQTY_KNITTING.Size = New System.Drawing.Size(146, 22)
        Me.M_ORDERS_SBQTY_KNITTING.Text = "오더수주"
        '
        'M_Y_F_INPUT_SBQTY_KNITTING
        '
        Me.M_Y_F_INPUT_SBQTY_KNITTING.Name = "M_Y_F_INPUT_SBQTY_KNITTING"
        Me.M_Y_F_INPUT_SBQTY_KNITTING.Size = New System.Drawing.Size(146, 22)
        Me.M_Y_F_INPUT_SBQTY_KNITTING.Text = "원사원단입고"
        '
        'M_Y_F_INSERT_SBQTY_KNITTING
        '
        Me.M_Y_F_INSERT_SBQTY_KNITTING.Name = "M_Y_F_INSERT_SBQTY_KNITTING"
        Me.M_Y_F_INSERT_SBQTY_KNITTING.Size = New System.Drawing.Size(146, 22)
        Me.M_Y_F_INSERT_SBQTY_KNITTING.Text = "원사원단투입"
        '
        'M_FABRIC_PROD_SBQTY_KNITTING
        '
        Me.M_FABRIC_PROD_SBQTY_KNITTING.Name = "M_FABRIC_PROD_SBQTY_KNITTING"
        Me.M_FABRIC_PROD_SBQTY_KNITTING.Size = New System.Drawing.Size(146, 22)
        Me.M_FABRIC_PROD_SBQTY_KNITTING.Text = "원단생산"
        '
        'M_FABRIC_OUTPUT_SBQTY_KNITTING
        '
        Me.M_FABRIC_OUTPUT_SBQTY_KNITTING.Name = "M_FABRIC_OUTPUT_SBQTY_KNITTING"
        Me.M_FABRIC_OUTPUT_SBQTY_KNITTING.Size = New System.Drawing.Size(146, 22)
        Me.M_FABRIC_OUTPUT_SBQTY_KNITTING.Text = "원단출고"
        '
        'M_Y_F_STOCK_SBQTY_KNITTING
        '
        Me.M_Y_F_STOCK_SBQTY_KNITTING.Name = "M_Y_F_STOCK_SBQTY_KNITTING"
        Me.M_Y_F_STOCK_SBQTY_KNITTING.Size = New System.Drawing.Size(146, 22)
        Me.M_Y_F_STOCK_SBQTY_KNITTING.Text = "원사원단재고"
        '
        'M_DEPOSIT_CHARGE_SBQTY_KNITTING
        '
        Me.M_DEPOSIT_CHARGE_SBQTY_KNITTING.Name = "M_DEPOSIT_CHARGE_SBQTY_KNITTING"
        Me.M_DEPOSIT_CHARGE_SBQTY_KNITTING.Size = New System.Drawing.Size(146, 22)
        Me.M_DEPOSIT_CHARGE_SBQTY_KNITTING.Text = "입금청구"
        '
        'M_OVERALL_SBQTY_KNITTING
        '
        Me.M_OVERALL_SBQTY_KNITTING.Name = "M_OVERALL_SBQTY_KNITTING"
        Me.M_OVERALL_SBQTY_KNITTING.Size = New System.Drawing.Size(146, 22)
        Me.M_OVERALL_SBQTY_KNITTING.Text = "종합"
        '
        '염색ToolStripMenuItem3
        '
        Me.염색ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M_ORDERS_SBQTY_DYEING, Me.M_Y_F_INPUT_SBQTY_DYEING, Me.M_Y_F_INSERT_SBQTY_DYEING, Me.M_FABRIC_PROD_SBQTY_DYEING, Me.M_FABRIC_OUTPUT_SBQTY_DYEING, Me.M_Y_F_STOCK_SBQTY_DYEING, Me.M_DEPOSIT_CHARGE_SBQTY_DYEING, Me.M_OVERALL_SBQTY_DYEING})
        Me.염색ToolStripMenuItem3.Name = "염색ToolStripMenuItem3"
        Me.염색ToolStripMenuItem3.Size = New System.Drawing.Size(98, 22)
        Me.염색ToolStripMenuItem3.Text = "염색"
        '
        'M_ORDERS_SBQTY_DYEING
        '
        Me.M_ORDERS_SBQTY_DYEING.Name = "M_ORDERS_SBQTY_DYEING"
        Me.M_ORDERS_SBQTY_DYEING.Size = New System.Drawing.Size(146, 22)
        Me.M_ORDERS_SBQTY_DYEING.Text = "오더수주"
        '
        'M_Y_F_INPUT_SBQTY_DYEING
        '
        Me.M_Y_F_INPUT_SBQTY_DYEING.Name = "M_Y_F_INPUT_SBQTY_DYEING"
        Me.M_Y_F_INPUT_SBQTY_DYEING.Size = New System.Drawing.Size(146, 22)
        Me.M_Y_F_INPUT_SBQTY_DYEING.Text = "원사원단입고"
        '
        'M_Y_F_INSERT_SBQTY_DYEING
        '
        Me.M_Y_F_INSERT_SBQTY_DYEING.Name = "M_Y_F_INSERT_SBQTY_DYEING"
        Me.M_Y_F_INSERT_SBQTY_DYEING.Size = New System.Drawing.Size(146, 22)
        Me.M_Y_F_INSERT_SBQTY_DYEING.Text = "원사원단투입"
        '
        'M_FABRIC_PROD_SBQTY_DYEING
        '
        Me.M_FABRIC_PROD_SBQTY_DYEING.Name = "M_FABRIC_PROD_SBQTY_DYEING"
        Me.M_FABRIC_PROD_SBQTY_DYEING.Size = New System.Drawing.Size(146, 22)
        Me.M_FABRIC_PROD_SBQTY_DYEING.Text = "원단생산"
        '
        'M_FABRIC_OUTPUT_SBQTY_DYEING
        '
        Me.M_FABRIC_OUTPUT_SBQTY_DYEING.Name = "M_FABRIC_OUTPUT_SBQTY_DYEING"
        Me.M_FABRIC_OUTPUT_SBQTY_DYEING.Size = New System.Drawing.Size(146, 22)
        Me.M_FABRIC_OUTPUT_SBQTY_DYEING.Text = "원단출고"
        '
        'M_Y_F_STOCK_SBQTY_DYEING
        '
        Me.M_Y_F_STOCK_SBQTY_DYEING.Name = "M_Y_F_STOCK_SBQTY_DYEING"
        Me.M_Y_F_STOCK_SBQTY_DYEING.Size = New System.Drawing.Size(146, 22)
        Me.M_Y_F_STOCK_SBQTY_DYEING.Text = "원사원단재고"
        '
        'M_DEPOSIT_CHARGE_SBQTY_DYEING
        '
        Me.M_DEPOSIT_CHARGE_SBQTY_DYEING.Name = "M_DEPOSIT_CHARGE_SBQTY_DYEING"
        Me.M_DEPOSIT_CHARGE_SBQTY_DYEING.Size = New System.Drawing.Size(146, 22)
        Me.M_DEPOSIT_CHARGE_SBQTY_DYEING.Text = "입금청구"
        '
        'M_OVERALL_SBQTY_DYEING
        '
        Me.M_OVERALL_SBQTY_DYEING.Name = "M_OVERALL_SBQTY_DYEING"
        Me.M_OVERALL_SBQTY_DYEING.Size = New System.Drawing.Size(146, 22)
        Me.M_OVERALL_SBQTY_DYEING.Text = "종합"
        '
        '나염ToolStripMenuItem5
        '
        Me.나염ToolStripMenuItem5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M_ORDERS_SBQTY_PRINT, Me.M_Y_F_INPUT_SBQTY_PRINT, Me.M_Y_F_INSERT_SBQTY_PRINT, Me.M_FABRIC_PROD_SBQTY_PRINT, Me.M_FABRIC_OUTPUT_SBQTY_PRINT, Me.M_Y_F_STOCK_SBQTY_PRINT, Me.M_DEPOSIT_CHARGE_SBQTY_PRINT, Me.M_OVERALL_SBQTY_PRINT})
        Me.나염ToolStripMenuItem5.Name = "나염ToolStripMenuItem5"
        Me.나염ToolStripMenuItem5.Size = New System.Drawing.Size(98, 22)
        Me.나염ToolStripMenuItem5.Text = "나염"
        '
        'M_ORDERS_SBQTY_PRINT
        '
        Me.M_ORDERS_SBQTY_PRINT.Name = "M_ORDERS_SBQTY_PRINT"
        Me.M_ORDERS_SBQTY_PRINT.Size = New System.Drawing.Size(146, 22)
        Me.M_ORDERS_SBQTY_PRINT.Text = "오더수주"
        '
        'M_Y_F_INPUT_SBQTY_PRINT
        '
        Me.M_Y_F_INPUT_SBQTY_PRINT.Name = "M_Y_F_INPUT_SBQTY_PRINT"
        Me.M_Y_F_INPUT_SBQTY_PRINT.Size = New System.Drawing.Size(146, 22)
        Me.M_Y_F_INPUT_SBQTY_PRINT.Text = "원사원단입고"
        '
        'M_Y_F_INSERT_SBQTY_PRINT
        '
        Me.M_Y_F_INSERT_SBQTY_PRINT.Name = "M_Y_F_INSERT_SBQTY_PRINT"
        Me.M_Y_F_INSERT_SBQTY_PRINT.Size = New System.Drawing.Size(146, 22)
        Me.M_Y_F_INSERT_SBQTY_PRINT.Text = "원사원단투입"
        '
        'M_FABRIC_PROD_SBQTY_PRINT
        '
        Me.M_FABRIC_PROD_SBQTY_PRINT.Name = "M_FABRIC_PROD_SBQTY_PRINT"
        Me.M_FABRIC_PROD_SBQTY_PRINT.Size = New System.Drawing.Size(146, 22)
        Me.M_FABRIC_PROD_SBQTY_PRINT.Text = "원단생산"
        '
        'M_FABRIC_OUTPUT_SBQTY_PRINT
        '
        Me.M_FABRIC_OUTPUT_SBQTY_PRINT.Name = "M_FABRIC_OUTPUT_SBQTY_PRINT"
        Me.M_FABRIC_OUTPUT_SBQTY_PRINT.Size = New System.Drawing.Size(146, 22)
        Me.M_FABRIC_OUTPUT_SBQTY_PRINT.Text = "원단출고"
        '
        'M_Y_F_STOCK_SBQTY_PRINT
        '
        Me.M_Y_F_STOCK_SBQTY_PRINT.Name = "M_Y_F_STOCK_SBQTY_PRINT"
        Me.M_Y_F_STOCK_SBQTY_PRINT.Size = New System.Drawing.Size(146, 22)
        Me.M_Y_F_STOCK_SBQTY_PRINT.Text = "원사원단재고"
        '
        'M_DEPOSIT_CHARGE_SBQTY_PRINT
        '
        Me.M_DEPOSIT_CHARGE_SBQTY_PRINT.Name = "M_DEPOSIT_CHARGE_SBQTY_PRINT"
        Me.M_DEPOSIT_CHARGE_SBQTY_PRINT.Size = New System.Drawing.Size(146, 22)
        Me.M_DEPOSIT_CHARGE_SBQTY_PRINT.Text = "입금청구"
        '
        'M_OVERALL_SBQTY_PRINT
        '
        Me.M_OVERALL_SBQTY_PRINT.Name = "M_OVERALL_SBQTY_PRINT"
        Me.M_OVERALL_SBQTY_PRINT.Size = New System.Drawing.Size(146, 22)
        Me.M_OVERALL_SBQTY_PRINT.Text = "종합"
        '
        '기모ToolStripMenuItem3
        '
        Me.기모ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M_ORDERS_SBQTY_BRUSH, Me.M_Y_F_INPUT_SBQTY_BRUSH, Me.M_Y_F_INSERT_SBQTY_BRUSH, Me.M_FABRIC_PROD_SBQTY_BRUSH, Me.M_FABRIC_OUTPUT_SBQTY_BRUSH, Me.M_Y_F_STOCK_SBQTY_BRUSH, Me.M_DEPOSIT_CHARGE_SBQTY_BRUSH, Me.M_OVERALL_SBQTY_BRUSH})
        Me.기모ToolStripMenuItem3.Name = "기모ToolStripMenuItem3"
        Me.기모ToolStripMenuItem3.Size = New System.Drawing.Size(98, 22)
        Me.기모ToolStripMenuItem3.Text = "기모"
        '
        'M_ORDERS_SBQTY_BRUSH
        '
        Me.M_ORDERS_SBQTY_BRUSH.Name = "M_ORDERS_SBQTY_BRUSH"
        Me.M_ORDERS_SBQTY_BRUSH.Size = New System.Drawing.Size(146, 22)
        Me.M_ORDERS_SBQTY_BRUSH.Text = "오더수주"
        '
        'M_Y_F_INPUT_SBQTY_BRUSH
        '
        Me.M_Y_F_INPUT_SBQTY_BRUSH.Name = "M_Y_F_INPUT_SBQTY_BRUSH"
        Me.M_Y_F_INPUT_SBQTY_BRUSH.Size = New System.Drawing.Size(146, 22)
        Me.M_Y_F_INPUT_SBQTY_BRUSH.Text = "원사원단입고"
        '
        'M_Y_F_INSERT_SBQTY_BRUSH
        '
        Me.M_Y_F_INSERT_SBQTY_BRUSH.Name = "M_Y_F_INSERT_SBQTY_BRUSH"
        Me.M_Y_F_INSERT_SBQTY_BRUSH.Size = New System.Drawing.Size(146, 22)
        Me.M_Y_F_INSERT_SBQTY_BRUSH.Text = "원사원단투입"
        '
        'M_FABRIC_PROD_SBQTY_BRUSH
        '
        Me.M_FABRIC_PROD_SBQTY_BRUSH.Name = "M_FABRIC_PROD_SBQTY_BRUSH"
        Me.M_FABRIC_PROD_SBQTY_BRUSH.Size = New System.Drawing.Size(146, 22)
        Me.M_FABRIC_PROD_SBQTY_BRUSH.Text = "원단생산"
        '
        'M_FABRIC_OUTPUT_SBQTY_BRUSH
        '
        Me.M_FABRIC_OUTPUT_SBQTY_BRUSH.Name = "M_FABRIC_OUTPUT_SBQTY_BRUSH"
        Me.M_FABRIC_OUTPUT_SBQTY_BRUSH.Size = New System.Drawing.Size(146, 22)
        Me.M_FABRIC_OUTPUT_SBQTY_BRUSH.Text = "원단출고"
        '
        'M_Y_F_STOCK_SBQTY_BRUSH
        '
        Me.M_Y_F_STOCK_SBQTY_BRUSH.Name = "M_Y_F_STOCK_SBQTY_BRUSH"
        Me.M_Y_F_STOCK_SBQTY_BRUSH.Size = New System.Drawing.Size(146, 22)
        Me.M_Y_F_STOCK_SBQTY_BRUSH.Text = "원사원단재고"
        '
        'M_DEPOSIT_CHARGE_SBQTY_BRUSH
        '
        Me.M_DEPOSIT_CHARGE_SBQTY_BRUSH.Name = "M_DEPOSIT_CHARGE_SBQTY_BRUSH"
        Me.M_DEPOSIT_CHARGE_SBQTY_BRUSH.Size = New System.Drawing.Size(146, 22)
        Me.M_DEPOSIT_CHARGE_SBQTY_BRUSH.Text = "입금청구"
        '
        'M_OVERALL_SBQTY_BRUSH
        '
        Me.M_OVERALL_SBQTY_BRUSH.Name = "M_OVERALL_SBQTY_BRUSH"
        Me.M_OVERALL_SBQTY_BRUSH.Size = New System.Drawing.Size(146, 22)
        Me.M_OVERALL_SBQTY_BRUSH.Text = "종합"
        '
        '종합ToolStripMenuItem
        '
        Me.종합ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M_ORDERS_SBQTY, Me.M_Y_F_INPUT_SBQTY, Me.M_Y_F_INSERT_SBQTY, Me.M_FABRIC_PROD_SBQTY, Me.M_FABRIC_OUTPUT_SBQTY, Me.M_Y_F_STOCK_SBQTY, Me.M_DEPOSIT_CHARGE_SBQTY, Me.M_OVERALL_SBQTY})
        Me.종합ToolStripMenuItem.Name = "종합ToolStripMenuItem"
        Me.종합ToolStripMenuItem.Size = New System.Drawing.Size(98, 22)
        Me.종합ToolStripMenuItem.Text = "종합"
        '
        'M_ORDERS_SBQTY
        '
        Me.M_ORDERS_SBQTY.Name = "M_ORDERS_SBQTY"
        Me.M_ORDERS_SBQTY.Size = New System.Drawing.Size(146, 22)
        Me.M_ORDERS_SBQTY.Text = "오더수주"
        '
        'M_Y_F_INPUT_SBQTY
        '
        Me.M_Y_F_INPUT_SBQTY.Name = "M_Y_F_INPUT_SBQTY"
        Me.M_Y_F_INPUT_SBQTY.Size = New System.Drawing.Size(146, 22)
        Me.M_Y_F_INPUT_SBQTY.Text = "원사원단입고"
        '
        'M_Y_F_INSERT_SBQTY
        '
        Me.M_Y_F_INSERT_SBQTY.Name = "M_Y_F_INSERT_SBQTY"
        Me.M_Y_F_INSERT_SBQTY.Size = New System.Drawing.Size(146, 22)
        Me.M_Y_F_INSERT_SBQTY.Text = "원사원단투입"
        '
        'M_FABRIC_PROD_SBQTY
        '
        Me.M_FABRIC_PROD_SBQTY.Name = "M_FABRIC_PROD_SBQTY"
        Me.M_FABRIC_PROD_SBQTY.Size = New System.Drawing.Size(146, 22)
        Me.M_FABRIC_PROD_SBQTY.Text = "원단생산"
        '
        'M_FABRIC_OUTPUT_SBQTY
        '
        Me.M_FABRIC_OUTPUT_SBQTY.Name = "M_FABRIC_OUTPUT_SBQTY"
        Me.M_FABRIC_OUTPUT_SBQTY.Size = New System.Drawing.Size(146, 22)
        Me.M_FABRIC_OUTPUT_SBQTY.Text = "원단출고"
        '
        'M_Y_F_STOCK_SBQTY
        '
        Me.M_Y_F_STOCK_SBQTY.Name = "M_Y_F_STOCK_SBQTY"
        Me.M_Y_F_STOCK_SBQTY.Size = New System.Drawing.Size(146, 22)
        Me.M_Y_F_STOCK_SBQTY.Text = "원사원단재고"
        '
        'M_DEPOSIT_CHARGE_SBQTY
        '
        Me.M_DEPOSIT_CHARGE_SBQTY.Name = "M_DEPOSIT_CHARGE_SBQTY"
        Me.M_DEPOSIT_CHARGE_SBQTY.Size = New System.Drawing.Size(146, 22)
        Me.M_DEPOSIT_CHARGE_SBQTY.Text = "입금청구"
        '
        'M_OVERALL_SBQTY
        '
        Me.M_OVERALL_SBQTY.Name = "M_OVERALL_SBQTY"
        Me.M_OVERALL_SBQTY.Size = New System.Drawing.Size(146, 22)
        Me.M_OVERALL_SBQTY.Text = "종합"
        '
        '수불관리금액ToolStripMenuItem
        '
        Me.수불관리금액ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.편직ToolStripMenuItem5, Me.염색ToolStripMenuItem4, Me.나염ToolStripMenuItem6, Me.기모ToolStripMenuItem4, Me.종합ToolStripMenuItem2})
        Me.수불관리금액ToolStripMenuItem.Name = "수불관리금액ToolStripMenuItem"
        Me.수불관리금액ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.수불관리금액ToolStripMenuItem.Text = "수불관리(금액)"
        '
        '편직ToolStripMenuItem5
        '
        Me.편직ToolStripMenuItem5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M_ORDERS_SBAMT_KNITTING, Me.M_FABRIC_PROD_SBAMT_KNITTING, Me.M_FABRIC_OUTPUT_SBAMT_KNITTING, Me.M_DEPOSIT_CHARGE_SBAMT_KNITTING, Me.M_DEPOSIT_PAYMENT_SBAMT_KNITTING, Me.M_RECEIVABLE_SBAMT_KNITTING, Me.M_OVERALL_SBAMT_KNITTING})
        Me.편직ToolStripMenuItem5.Name = "편직ToolStripMenuItem5"
        Me.편직ToolStripMenuItem5.Size = New System.Drawing.Size(98, 22)
        Me.편직ToolStripMenuItem5.Text = "편직"
        '
        'M_ORDERS_SBAMT_KNITTING
        '
        Me.M_ORDERS_SBAMT_KNITTING.Name = "M_ORDERS_SBAMT_KNITTING"
        Me.M_ORDERS_SBAMT_KNITTING.Size = New System.Drawing.Size(122, 22)
        Me.M_ORDERS_SBAMT_KNITTING.Text = "오더수주"
        '
    End Sub
End Class
