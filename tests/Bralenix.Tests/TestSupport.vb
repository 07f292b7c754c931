Imports System.Reflection
Imports Bralenix

' One test at a time: the program's forms, settings and database are process-wide.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

' Shared test helpers: message boxes are modal, so a test that reaches one answers it here.
Public Module TestSupport

    ''' <summary>The texts of the message boxes answered since the last AnswerDialogs call.</summary>
    Public ReadOnly Shown As New List(Of String)
    Private ReadOnly answers As New Queue(Of DialogResult)
    Private WithEvents tmr As Timer
    ''' <summary>The tests' timers that wait on a form: each test begins with none of them left running.</summary>
    Public ReadOnly Waits As New List(Of Timer)

    ''' <summary>What the report viewer stand-in sends to the printer (its summary on the console) while a runs.</summary>
    Public Function Printed(a As Action) As String
        Dim out As New IO.StringWriter, std As IO.TextWriter = Console.Out
        Console.SetOut(out)
        a()
        For i = 1 To 20 : Application.DoEvents() : Threading.Thread.Sleep(10) : Next
        Console.SetOut(std)
        Return out.ToString()
    End Function

    ''' <summary>Print through a form's print button, its messages answered: what went to the printer.</summary>
    Public Function PrintedBy(bt As Button) As String
        gstr_path_rpts = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Rpts") ' as frm_start_open sets it
        AnswerDialogs()
        Return Printed(AddressOf bt.PerformClick)
    End Function

    Public Sub StopWaits()
        For Each t In Waits : t.Dispose() : Next
        Waits.Clear()
    End Sub

    ''' <summary>
    ''' From now on every message box that opens on this thread is recorded in Shown and answered
    ''' with the next result given (OK once they run out).
    ''' </summary>
    Public Sub AnswerDialogs(ParamArray results() As DialogResult)
        Shown.Clear()
        answers.Clear()
        For Each r In results : answers.Enqueue(r) : Next
        If tmr Is Nothing Then tmr = New Timer With {.Interval = 50}
        tmr.Start()
    End Sub

    ''' <summary>A fresh copy of the shipped database in a folder of its own, made |DataDirectory|.</summary>
    Public Function FreshData() As String
        Dim str_dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "brx_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(str_dir)
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BralenixDB.sdf"), IO.Path.Combine(str_dir, "BralenixDB.sdf"))
        AppDomain.CurrentDomain.SetData("DataDirectory", str_dir)
        Return str_dir
    End Function

    ''' <summary>
    ''' A fresh copy of the shipped database as |DataDirectory|, and the program's helpers set up
    ''' in English as frm_start_open sets them, then m_bnd.sub_bnds_open. Answers message boxes.
    ''' </summary>
    Public Function OpenData() As String
        StopWaits()
        ' Mono (a host fault): the fonts and other drawing objects the last test left are finalized on the finalizer
        ' thread; finalized while a test drew, libgdiplus now and then corrupted its heap (double free in GdipDeleteFont:
        ' SIGABRT, then the run hung). They are finalized here, between tests: test.runsettings gives Mono a nursery
        ' that no test fills, so that no collection falls within a test.
        GC.Collect() : GC.WaitForPendingFinalizers()
        Dim str_dir As String = FreshData()
        gstr_lng = "EN" : gstr_appli = "Bralenix" : gstr_year = CStr(Year(Now))
        ' unregistered, as the licence check leaves this install, with the 20 prints of each start
        gstr_rgst = "no" : Bralenix.My.MySettings.Default.st_print = 20
        fnc.f_culture_info(gstr_lng)
        m_bnd.ds.Locale = Globalization.CultureInfo.CurrentCulture ' as at a start: the data set takes the culture (a language switch left it on its own)
        Dim st = Bralenix.My.MySettings.Default
        ' as the program does at its start: Mono saves settings never assigned as empty values
        For Each p As Configuration.SettingsProperty In st.Properties : st(p.Name) = st(p.Name) : Next
        dsgn.sub_fonts_init(st.st_font)
        dsgn.sub_clr_init(st.st_clr_fond, st.st_clr_pnl, st.st_clr_tbp, st.st_clr_txt_1, st.st_clr_bt_fr, st.st_clr_bt_bg)
        dsgn.sub_dsgn_init()
        lng.sub_txt_init(gstr_lng)
        msg.sub_msg_init(gstr_lng)
        AnswerDialogs()
        ' as at a start, new rows' ids count from the seed again, not on from the last test's (the fill then
        ' passes the rows read); Mono moves a counter back only from a seed beyond it or equal to it
        For Each c In m_bnd.ds.Tables.Cast(Of DataTable).SelectMany(Function(t) t.Columns.Cast(Of DataColumn)).Where(Function(d) d.AutoIncrement)
            Dim lng_seed = c.AutoIncrementSeed : c.AutoIncrementSeed = Long.MaxValue : c.AutoIncrementSeed = lng_seed
        Next
        m_bnd.sub_bnds_open()
        Return str_dir
    End Function

    Private Sub tmr_Tick(sender As Object, e As EventArgs) Handles tmr.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Dim fld = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                Shown.Add(If(fld Is Nothing, f.Text, CStr(fld.GetValue(f))))
                f.DialogResult = If(answers.Count > 0, answers.Dequeue(), DialogResult.OK)
            End If
        Next
    End Sub

End Module
