' Collects controls of the form frmMain_SER_REL_64 into zero-based arrays, so other code can reach
' them by index in loops rather than by name. The 64 check boxes are split into eight arrays of
' eight, in name order, and the eight txtch text boxes form a ninth array. Every array is filled
' from the form's default instance when the module is first used, so it holds that instance's
' controls.
Imports System.Windows.Forms


Module ControlArray
    ''' <summary>
    ''' Index i of myCheckBoxenN holds CheckBox number 8*(N-1)+i+1; for example, myCheckBoxen1(0) is
    ''' Checkbox1 and myCheckBoxen1(7) is CheckBox8.
    ''' </summary>
    Public myCheckBoxen1() As CheckBox = _
        New CheckBox() {frmMain_SER_REL_64.Checkbox1, frmMain_SER_REL_64.CheckBox2, frmMain_SER_REL_64.CheckBox3, frmMain_SER_REL_64.CheckBox4, _
                        frmMain_SER_REL_64.CheckBox5, frmMain_SER_REL_64.CheckBox6, frmMain_SER_REL_64.CheckBox7, frmMain_SER_REL_64.CheckBox8}

    Public myCheckBoxen2() As CheckBox = _
        New CheckBox() {frmMain_SER_REL_64.CheckBox9, frmMain_SER_REL_64.CheckBox10, frmMain_SER_REL_64.CheckBox11, frmMain_SER_REL_64.CheckBox12, _
                        frmMain_SER_REL_64.CheckBox13, frmMain_SER_REL_64.CheckBox14, frmMain_SER_REL_64.CheckBox15, frmMain_SER_REL_64.CheckBox16}

    Public myCheckBoxen3() As CheckBox = _
        New CheckBox() {frmMain_SER_REL_64.CheckBox17, frmMain_SER_REL_64.CheckBox18, frmMain_SER_REL_64.CheckBox19, frmMain_SER_REL_64.CheckBox20, _
                        frmMain_SER_REL_64.CheckBox21, frmMain_SER_REL_64.CheckBox22, frmMain_SER_REL_64.CheckBox23, frmMain_SER_REL_64.CheckBox24}

    Public myCheckBoxen4() As CheckBox = _
        New CheckBox() {frmMain_SER_REL_64.CheckBox25, frmMain_SER_REL_64.CheckBox26, frmMain_SER_REL_64.CheckBox27, frmMain_SER_REL_64.CheckBox28, _
                        frmMain_SER_REL_64.CheckBox29, frmMain_SER_REL_64.CheckBox30, frmMain_SER_REL_64.CheckBox31, frmMain_SER_REL_64.CheckBox32}

    ''' <summary>
    ''' By the same rule, myCheckBoxen5(3) is CheckBox 8*4+3+1 = 36.
    ''' </summary>
    Public myCheckBoxen5() As CheckBox = _
        New CheckBox() {frmMain_SER_REL_64.CheckBox33, frmMain_SER_REL_64.CheckBox34, frmMain_SER_REL_64.CheckBox35, frmMain_SER_REL_64.CheckBox36, _
                        frmMain_SER_REL_64.CheckBox37, frmMain_SER_REL_64.CheckBox38, frmMain_SER_REL_64.CheckBox39, frmMain_SER_REL_64.CheckBox40}

    Public myCheckBoxen6() As CheckBox = _
        New CheckBox() {frmMain_SER_REL_64.CheckBox41, frmMain_SER_REL_64.CheckBox42, frmMain_SER_REL_64.CheckBox43, frmMain_SER_REL_64.CheckBox44, _
                        frmMain_SER_REL_64.CheckBox45, frmMain_SER_REL_64.CheckBox46, frmMain_SER_REL_64.CheckBox47, frmMain_SER_REL_64.CheckBox48}

    Public myCheckBoxen7() As CheckBox = _
        New CheckBox() {frmMain_SER_REL_64.CheckBox49, frmMain_SER_REL_64.CheckBox50, frmMain_SER_REL_64.CheckBox51, frmMain_SER_REL_64.CheckBox52, _
                        frmMain_SER_REL_64.CheckBox53, frmMain_SER_REL_64.CheckBox54, frmMain_SER_REL_64.CheckBox55, frmMain_SER_REL_64.CheckBox56}

    ''' <summary>
    ''' This last group ends at CheckBox64, so the eight arrays together cover CheckBox1 to
    ''' CheckBox64 once each, with no overlap.
    ''' </summary>
    Public myCheckBoxen8() As CheckBox = _
        New CheckBox() {frmMain_SER_REL_64.CheckBox57, frmMain_SER_REL_64.CheckBox58, frmMain_SER_REL_64.CheckBox59, frmMain_SER_REL_64.CheckBox60, _
                        frmMain_SER_REL_64.CheckBox61, frmMain_SER_REL_64.CheckBox62, frmMain_SER_REL_64.CheckBox63, frmMain_SER_REL_64.CheckBox64}


    ''' <summary>
    ''' Index i holds txtch(i+1), so myChannel(0) is txtch1 and myChannel(7) is txtch8.
    ''' </summary>
    Public myChannel() As TextBox = _
        New TextBox() {frmMain_SER_REL_64.txtch1, frmMain_SER_REL_64.txtch2, frmMain_SER_REL_64.txtch3, frmMain_SER_REL_64.txtch4, _
                        frmMain_SER_REL_64.txtch5, frmMain_SER_REL_64.txtch6, frmMain_SER_REL_64.txtch7, frmMain_SER_REL_64.txtch8}

End Module
