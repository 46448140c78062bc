Imports System.IO
Imports SHDocVw
Imports System.ComponentModel
Imports System.Threading
Imports System.Web
Imports System.Web.Mail
Imports System.Security.Cryptography
Imports System.Text

Public Class Form1

    ''' <summary>
    ''' Delegate that SetText uses to call itself again on the UI thread when log runs on a worker
    ''' thread.
    ''' </summary>
    Public Delegate Sub SetTextCallback(ByVal text As String)
    ''' <summary>
    ''' Holds the most recent one-click HTML built by MyBackgroundWorkHandler; each order overwrites
    ''' it just before writing it to that order's own file.
    ''' </summary>
    Dim page As String
    ''' <summary>
    ''' Seconds between stock checks; Timer1_Tick reloads the Label1 countdown with this value after
    ''' each check.
    ''' </summary>
    Public interval As Integer
    Public soundFile As String
    Public soundEnabled As Boolean
    Public sendMailFlag As Boolean
    Public autoRetry As Boolean
    Public orderSound As Boolean
    Public orderMail As Boolean
    Public openWindow As Boolean
    Public startTimer As Boolean
    Public enableTurbo As Boolean
    ''' <summary>
    ''' When True, order windows stay visible and are left open instead of being quit at each
    ''' outcome in object_DocumentComplete.
    ''' </summary>
    Public debug As Boolean
    Public tagid As String
    ''' <summary>
    ''' Upper bound on one-click retries per order window. The turbo counter starts at 0 and rises
    ''' by one on each retry, so a limit of 15 allows at most 16 attempts for one order.
    ''' </summary>
    Dim turboNum As Integer = 15
    ''' <summary>
    ''' True while a stock-check worker is running. Timer1_Tick sets it on the UI thread and the
    ''' completion handler clears it, so a tick never starts a second check while one is running.
    ''' </summary>
    Dim checking As Boolean
    ''' <summary>
    ''' The settings file sits in the process's current working directory, which is not necessarily
    ''' the folder that holds the executable.
    ''' </summary>
    Dim configFile As String = System.IO.Directory.GetCurrentDirectory() & "\amaban.ini"
    Dim tempDir As String = System.IO.Directory.GetCurrentDirectory()
    ''' <summary>
    ''' Maps each temporary order-page path to the browser window handling it. Entries are added
    ''' when an order starts and removed when object_DocumentComplete reaches a final outcome for
    ''' that window.
    ''' </summary>
    Dim IECollection As System.Collections.Hashtable = New System.Collections.Hashtable()

    ''' <summary>
    ''' The ANSI entry point is used, so strings are converted to the system code page on the way
    ''' in.
    ''' </summary>
    Public Declare Function WritePrivateProfileString Lib "KERNEL32.DLL" Alias "WritePrivateProfileStringA" _
   (ByVal lpAppName As String, _
   ByVal lpKeyName As String, _
   ByVal lpString As String, _
   ByVal lpFileName As String) As Int32

    ''' <summary>
    ''' Fills lpReturnedString with the stored value, or with lpDefault when the key is missing, and
    ''' ends it with a null character; GetIni wraps this call.
    ''' </summary>
    Public Declare Function GetPrivateProfileString Lib "KERNEL32.DLL" Alias "GetPrivateProfileStringA" _
(ByVal lpAppName As String, _
ByVal lpKeyName As String, _
ByVal lpDefault As String, _
ByVal lpReturnedString As String, _
ByVal nSize As Int32, _
ByVal lpFileName As String) As Int32

    ''' <summary>
    ''' Runs once, from the first Form1_Load. It loads items and settings, shows interval as the
    ''' starting countdown, and then either starts Timer1 or disables the stop controls, so the
    ''' buttons always match the timer state.
    ''' </summary>
    Private Sub initialize()
    readConfig()

    ' Label1 also stores the countdown: Timer1_Tick parses its text back into an integer on every
    ' tick.
    Label1.Text = interval

        If startTimer = True Then
            Timer1.Start()
            チェック開始BToolStripMenuItem.Enabled = False
            Button3.Enabled = False
            log("在庫チェックを開始しました。")
        Else
            チェック停止PToolStripMenuItem.Enabled = False
            Button2.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' Rebuilds the grid and every setting from amaban.ini. GetIni always returns a String, so the
    ''' assignments to Boolean and Integer fields rely on VB's implicit conversion, and a stored
    ''' value that does not convert throws here.
    ''' </summary>
    Private Sub readConfig()

        ' The loop runs from 0 through ItemNum inclusive, while writeConfig numbers its keys from
        ' 1; an index with no stored ASIN reads as "" and is skipped. Each item is added through a
        ' live web-service lookup on the UI thread.
        For i As Integer = 0 To GetIni("Item", "ItemNum", 0, configFile)
            Dim asin As String = GetIni("Item", "ASIN" & i.ToString(), "", configFile)
            Dim order As String = GetIni("Item", "Order" & i.ToString(), "0", configFile)
            If asin <> "" Then
                ' Add logs the error and adds no row when a lookup fails. Comparing the row count
                ' before and after the call detects this, so a placeholder row with a blank status
                ' and name keeps the item in the list.
                Dim rowCount As Integer = DataGridView1.Rows.Count
                Add(asin, order)
                '取得できなかった商品も一覧に残す
                If DataGridView1.Rows.Count = rowCount Then DataGridView1.Rows.Add(New Object() {"", asin, "", order})
            End If
        Next

        ' performance
        interval = GetIni("Checker", "Interval", "15", configFile)

        'mail setting
        sendMailFlag = GetIni("Mail", "sendMail", "False", configFile)
        orderMail = GetIni("Mail", "orderMail", "False", configFile)
        mailFrom = GetIni("Mail", "mailFrom", "xxx@xxx", configFile)
        mailTo = GetIni("Mail", "mailTo", "xxx@xxx", configFile)
        Subject = GetIni("Mail", "Subject", "あまばんからの通知", configFile)
        SMTPServer = GetIni("Mail", "SMTPServer", "smtp.xxx.co.jp", configFile)
        user = GetIni("Mail", "user", "", configFile)
        ' The password is stored encrypted as Base64. When the entry is empty, pass keeps whatever
        ' value it already had.
        Dim encPass As String = GetIni("Mail", "pass", "", configFile)
        If encPass <> "" Then
            ' DecryptString throws when the text is not valid Base64 or does not decrypt cleanly,
            ' and nothing here catches that, so such an entry stops initialization.
            pass = DecryptString(encPass, "YOUR_ENCRYPTION_KEY")
        End If

        'sound setting
        soundEnabled = GetIni("Sound", "soundEnabled", "True", configFile)
        ' The default sound is Notify.wav in the Media folder under the Windows directory.
        soundFile = GetIni("Sound", "soundFile", System.Environment.GetEnvironmentVariable("windir") & "\Media\Notify.wav", configFile)
        orderSound = GetIni("Sound", "orderSound", "True", configFile)

        'other setting
        autoRetry = GetIni("Main", "autoRetry", "True", configFile)
        debug = GetIni("Main", "debug", "False", configFile)
        openWindow = GetIni("Main", "openWindow", "False", configFile)
        tagid = GetIni("Main", "tagid", "YOUR_ASSOCIATE_TAG", configFile)
        startTimer = GetIni("Main", "startTimer", "False", configFile)
        enableTurbo = GetIni("Main", "enableTurbo", "False", configFile)

    End Sub


    ''' <summary>
    ''' A buffer of 654 spaces caps a value at 653 characters. The API writes the value plus a
    ''' terminating null, and the result is everything before the first null. Example: a stored "15"
    ''' gives the buffer "15" + null + spaces; InStr returns 3, so Left takes 2 characters, "15".
    ''' Numeric defaults from callers, such as 0, arrive here as the string "0".
    ''' </summary>
    Public Function GetIni(ByVal ApName As String, _
  ByVal KeyName As String, _
  ByVal Defaults As String, _
  ByVal Filename As String) As String

        Dim b As String = Space(654)
        GetPrivateProfileString(ApName, KeyName, Defaults, b, Len(b), Filename)
        GetIni = Strings.Left(b, InStr(b, vbNullChar) - 1)
    End Function


    ''' <summary>
    ''' The API's return value is ignored, so a failed write goes unnoticed. Booleans arrive as the
    ''' strings "True" and "False", which readConfig's conversions turn back into Booleans.
    ''' </summary>
    Public Sub PutIni(ByVal ApName As String, _
         ByVal KeyName As String, _
         ByVal Param As String, _
         ByVal Filename As String)
        Call WritePrivateProfileString(ApName, KeyName, Param, Filename)
    End Sub


    ''' <summary>
    ''' Adds the item with an order count of 0, so it is watched for stock but never ordered.
    ''' </summary>
    Public Sub AddByASIN(ByVal asin As String)
        Add(asin, 0)
    End Sub


    ''' <summary>
    ''' Looks up one ASIN with the Small and Offers response groups to get its title and offer
    ''' count. It appends a row of status, ASIN, title and order count; every other method in this
    ''' form reaches those four columns by index 0 to 3. Status is 在庫あり when TotalOffers is nonzero.
    ''' Any exception is logged and no row is added.
    ''' </summary>
    Public Sub Add(ByVal asin As String, ByVal orderNum As Integer)
        Dim status As String
        Try
            Dim service As jp.co.amazon.webservices.AWSECommerceService = New jp.co.amazon.webservices.AWSECommerceService
            Dim itemLookup As jp.co.amazon.webservices.ItemLookup = New jp.co.amazon.webservices.ItemLookup
            ' The request API takes arrays of requests, IDs and response groups, so single-element
            ' arrays are used.
            Dim itemLookupRequest(0) As jp.co.amazon.webservices.ItemLookupRequest
            Dim itemIdArray(0) As String
            itemIdArray(0) = asin
            itemLookupRequest(0) = New jp.co.amazon.webservices.ItemLookupRequest
            itemLookupRequest(0).IdType = jp.co.amazon.webservices.ItemLookupRequestIdType.ASIN
            itemLookupRequest(0).ItemId = itemIdArray
            Dim responseGroup(0) As String
            responseGroup(0) = "Small,Offers"
            itemLookupRequest(0).ResponseGroup = responseGroup
            itemLookup.SubscriptionId = "YOUR_SUBSCRIPTION_ID"
            itemLookup.AssociateTag = "YOUR_ASSOCIATE_TAG"
            itemLookup.Request = itemLookupRequest
            Dim itemLookupResult As jp.co.amazon.webservices.ItemLookupResponse = service.ItemLookup(itemLookup)

            Dim name As String = itemLookupResult.Items(0).Item(0).ItemAttributes.Title
            Dim offers As Integer = itemLookupResult.Items(0).Item(0).Offers.TotalOffers

            If offers = 0 Then
                status = "在庫なし"
            Else
                status = "在庫あり"
            End If

            DataGridView1.Rows.Add(New Object() {status, asin, name, orderNum})

        Catch ex As Exception
            log(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Removes only the first selected row, then sorts the grid by the status column in ascending
    ''' order.
    ''' </summary>
    Private Sub 削除ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 削除ToolStripMenuItem.Click
        If DataGridView1.SelectedRows.Count = 0 Then Return
        DataGridView1.Rows.RemoveAt(DataGridView1.SelectedRows(0).Index)
        DataGridView1.Sort(DataGridView1.Columns(0), ListSortDirection.Ascending)
    End Sub

    ''' <summary>
    ''' Clearing bCloseFlag makes the window's close box hide the app to the tray until one of the
    ''' exit paths sets the flag.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'タスクバーに戻すとLoadがもう一度来る
        Static loaded As Boolean
        If loaded Then Return
        loaded = True
        bCloseFlag = False
        initialize()
    End Sub

    ''' <summary>
    ''' Every real close saves items and settings, including a close during system shutdown made
    ''' possible by WndProc. Hiding the tray icon keeps a stale icon from staying in the
    ''' notification area.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        writeConfig()
        NotifyIcon1.Visible = False
    End Sub

    ''' <summary>
    ''' Item keys are 1-based and written from the last visible row down: row i-1 becomes ASINi and
    ''' Orderi. Example: with two rows, ItemNum is set to 2, then ASIN2/Order2 come from row 1 and
    ''' ASIN1/Order1 from row 0. Keys left over from an earlier, longer list stay in the file, but
    ''' readConfig stops at ItemNum.
    ''' </summary>
    Public Sub writeConfig()
        Dim i As Integer = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Visible)
        PutIni("Item", "ItemNum", i, configFile)
        While i > 0
            PutIni("Item", "ASIN" & i.ToString(), DataGridView1.Item(1, i - 1).Value, configFile)
            PutIni("Item", "Order" & i.ToString(), DataGridView1.Item(3, i - 1).Value, configFile)
            i = i - 1
        End While

        'performance
        PutIni("Checker", "Interval", interval, configFile)

        'mail setting
        PutIni("Mail", "sendMail", sendMailFlag, configFile)
        PutIni("Mail", "orderMail", orderMail, configFile)
        PutIni("Mail", "mailFrom", mailFrom, configFile)
        PutIni("Mail", "mailTo", mailTo, configFile)
        PutIni("Mail", "Subject", Subject, configFile)
        PutIni("Mail", "SMTPServer", SMTPServer, configFile)
        PutIni("Mail", "user", user, configFile)

        ' The password reaches the file only as DES-encrypted Base64. An empty password writes an
        ' empty entry, which readConfig then skips.
        Dim encPass As String = ""
        If pass <> "" Then
            encPass = EncryptString(pass, "YOUR_ENCRYPTION_KEY")
        End If
        PutIni("Mail", "pass", encPass, configFile)

        'sound setting
        PutIni("Sound", "soundEnabled", soundEnabled, configFile)
        PutIni("Sound", "soundFile", soundFile, configFile)
        PutIni("Sound", "orderSound", orderSound, configFile)

        'other setting
        PutIni("Main", "autoRetry", autoRetry, configFile)
        PutIni("Main", "openWindow", openWindow, configFile)
        PutIni("Main", "startTimer", startTimer, configFile)
        PutIni("Main", "enableTurbo", enableTurbo, configFile)
        PutIni("Main", "tagid", tagid, configFile)
    End Sub

    ''' <summary>
    ''' Setting bCloseFlag before Close lets Form1_Closing allow the close instead of hiding the
    ''' window to the tray.
    ''' </summary>
    Private Sub 終了FToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了FToolStripMenuItem.Click
        bCloseFlag = True
        NotifyIcon1.Visible = False
        Me.Close()
    End Sub


    ''' <summary>
    ''' Label1 holds the seconds left. Each tick parses it, counts down by one and writes it back.
    ''' At zero, a background check starts unless one is already running, and the count restarts
    ''' from interval. Example: with interval 15 and the label at "1", sec becomes 0, a check
    ''' starts, and the label shows 15. A worker object is created at every zero but started only
    ''' when checking is False.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim sec As Integer = Label1.Text
        Label1.Text = sec
        sec = sec - 1

        'チェック開始
        If sec = 0 Then
            Dim checkBackgroundWorker As System.ComponentModel.BackgroundWorker = _
           New System.ComponentModel.BackgroundWorker()
            AddHandler checkBackgroundWorker.DoWork, _
                AddressOf Me.CheckBackgroundWorkHandler
            AddHandler checkBackgroundWorker.RunWorkerCompleted, _
                AddressOf Me.CheckBackgroundWorkCompleteHandler
            If checking = False Then
                checking = True
                checkBackgroundWorker.RunWorkerAsync()
            End If

            sec = interval
        End If
        Label1.Text = sec
    End Sub

    ''' <summary>
    ''' Runs on a thread-pool thread; the Boolean from checkItems becomes e.Result.
    ''' </summary>
    Public Sub CheckBackgroundWorkHandler(ByVal sender As Object, ByVal e As DoWorkEventArgs)
        e.Result = checkItems()
    End Sub

    ''' <summary>
    ''' Runs on the UI thread because the worker was started from Timer1_Tick. Clearing checking
    ''' lets the next zero tick start a new check, and a True result (a stock change or an order)
    ''' restores and activates the window.
    ''' </summary>
    Public Sub CheckBackgroundWorkCompleteHandler(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs)
        checking = False
        If e.Result Then
            WindowState = FormWindowState.Normal
            Activate()
        End If
    End Sub


    ''' <summary>
    ''' Prepends a timestamped line, so the newest entry is at the top of TextBox1. It can be called
    ''' from worker threads because SetText marshals the update.
    ''' </summary>
    Private Sub log(ByVal message As String)
        Me.SetText(DateTime.Now.ToString() & " " & message & System.Environment.NewLine & TextBox1.Text)
    End Sub

    ''' <summary>
    ''' Runs on the background worker. It reads the visible row count once, then for each row reads
    ''' the ASIN on the UI thread, queries stock off the UI thread, and applies the result on the UI
    ''' thread through a synchronous Invoke. It returns True when any row went from 在庫なし to 在庫あり or
    ''' any order started; hantei is set inside the Invoke delegate and read only after Invoke
    ''' returns.
    ''' </summary>
    Private Function checkItems() As Boolean
        Dim hantei As Boolean = False
        Try
            '一覧はUIスレッドで読み書きする
            Dim rowNum As Integer = Invoke(New Func(Of Integer)(Function() DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Visible)))
            Dim i As Integer = 0
            While i < rowNum


                '問い合わせに失敗した行は次のチェックに回す
                Try
                ' A row whose ASIN cell is Nothing is skipped with no query and no pause.
                Dim checkedASIN As Object = Invoke(New Func(Of Object)(Function() DataGridView1.Item(1, i).Value))
                If checkedASIN IsNot Nothing Then
                    ' The network call stays on the worker thread so the UI is not blocked. Its
                    ' exceptions fall to the inner Catch, which logs them and moves on to the next
                    ' row.
                    Dim rtn As String = checkStatusByASIN(checkedASIN)
                    Invoke(New MethodInvoker(Sub()
                    '問い合わせ中に一覧が変わった行は次のチェックに回す
                    If Not checkedASIN.Equals(DataGridView1.Item(1, i).Value) Then Return
                    ' orig is the status before this check. A placeholder row has a blank status,
                    ' which never matches 在庫なし, so its first successful check only fills in the
                    ' status.
                    Dim orig As String = DataGridView1.Item(0, i).Value
                    DataGridView1.Item(0, i).Value = rtn
                    If orig = "在庫なし" And rtn = "在庫あり" Then
                        hantei = True
                        log(DataGridView1.Item(2, i).Value + " が""在庫あり""になりました。")
                    End If

                    ' An order starts whenever the item is in stock and its count is positive, not
                    ' only on a transition, so every check can start another order for the same
                    ' row. Without autoRetry the count drops here when the order starts; with
                    ' autoRetry it drops only when object_DocumentComplete sees the thank-you
                    ' page.
                    If rtn = "在庫あり" And DataGridView1.Item(3, i).Value > 0 Then
                        hantei = True
                        order(i)
                        log(DataGridView1.Item(2, i).Value + " を注文しました。")

                        If autoRetry = False Then
                            DataGridView1.Item(3, i).Value = DataGridView1.Item(3, i).Value - 1
                        End If
                    End If
                    If orig = "在庫なし" And rtn = "在庫あり" Then
                        If sendMailFlag Then
                            ' sendMail rethrows after logging. Control.Invoke passes the exception
                            ' back to the worker's inner Catch, so the sound and the order window
                            ' for that row are skipped.
                            sendMail(mailFrom, mailTo, SMTPServer, user, pass, DataGridView1.Item(2, i).Value + " が""在庫あり""になりました。")
                            log("メールを送信しました。")
                        End If
                        If soundEnabled Then
                            ' Audio.Play plays in the background by default, so the UI thread does
                            ' not wait for the sound to finish.
                            My.Computer.Audio.Play(soundFile)
                        End If
                        If openWindow Then

                            Dim asin As String = DataGridView1.Item(1, i).Value
                            openOrderWindow(asin)

                        End If
                    End If
                    End Sub))

                    ' An 800 ms pause between lookups spaces out web-service requests; because it
                    ' runs on the worker, the UI stays responsive.
                    Thread.Sleep(800)
                End If
                Catch ex As Exception
                    log(ex.Message)
                End Try
                i = i + 1
            End While
        Catch ex As Exception
            log(ex.Message)
        End Try
        Return hantei
    End Function

    ''' <summary>
    ''' A lighter lookup that asks only for Offers. TotalOffers of 0 maps to 在庫なし and any other
    ''' value to 在庫あり. Exceptions are not caught here and propagate to checkItems.
    ''' </summary>
    Private Function checkStatusByASIN(ByVal asin As String) As String
        Dim service As jp.co.amazon.webservices.AWSECommerceService = New jp.co.amazon.webservices.AWSECommerceService
        Dim itemLookup As jp.co.amazon.webservices.ItemLookup = New jp.co.amazon.webservices.ItemLookup
        Dim itemLookupRequest(0) As jp.co.amazon.webservices.ItemLookupRequest
        Dim itemIdArray(0) As String
        itemIdArray(0) = asin
        itemLookupRequest(0) = New jp.co.amazon.webservices.ItemLookupRequest
        itemLookupRequest(0).IdType = jp.co.amazon.webservices.ItemLookupRequestIdType.ASIN
        itemLookupRequest(0).ItemId = itemIdArray
        Dim responseGroup(0) As String
        responseGroup(0) = "Offers"
        itemLookupRequest(0).ResponseGroup = responseGroup
        itemLookup.SubscriptionId = "YOUR_SUBSCRIPTION_ID"
        itemLookup.AssociateTag = "YOUR_ASSOCIATE_TAG"
        itemLookup.Request = itemLookupRequest
        Dim itemLookupResult As jp.co.amazon.webservices.ItemLookupResponse = service.ItemLookup(itemLookup)


        Dim sum As Integer = itemLookupResult.Items(0).Item(0).Offers.TotalOffers

        If sum = 0 Then
            Return "在庫なし"
        Else
            Return "在庫あり"
        End If
    End Function

    Private Sub 変更ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 変更ToolStripMenuItem.Click
        changeOrderNum()
    End Sub

    ''' <summary>
    ''' While this is False, Form1_Closing turns a close into hiding to the tray. Both exit menu
    ''' items and WM_QUERYENDSESSION set it to True.
    ''' </summary>
    Private bCloseFlag As Boolean
    Public mailFrom As String
    Public mailTo As String
    Public Subject As String
    Public Body As String
    Public SMTPServer As String
    Public user As String
    ''' <summary>
    ''' Mail settings are loaded by readConfig, saved by writeConfig and passed to sendMail. pass is
    ''' held as plain text in memory and is encrypted only in the file.
    ''' </summary>
    Public pass As String

    Private Sub DataGridView1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        changeOrderNum()
    End Sub

    ''' <summary>
    ''' Opens the Order form for the first selected row, giving it this form and the row index, and
    ''' fills its text box with the row's current order count from column 3.
    ''' </summary>
    Private Sub changeOrderNum()
        If DataGridView1.SelectedRows.Count = 0 Then Return
        Dim index As Integer = DataGridView1.SelectedRows(0).Index
        Dim orderform As Order = New Order()
        orderform.form1 = Me
        orderform.index = index
        orderform.TextBox1.Text = DataGridView1.Item(3, index).Value

        orderform.Show()
        orderform.TextBox1.Focus()
    End Sub


    ''' <summary>
    ''' Brings the window back from the tray: normal state, focus, and a taskbar button.
    ''' </summary>
    Private Sub 開くToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 開くToolStripMenuItem.Click
        WindowState = FormWindowState.Normal
        Activate()
        ShowInTaskbar = True
    End Sub


    Private Sub NotifyIcon1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotifyIcon1.DoubleClick
        WindowState = FormWindowState.Normal
        ShowInTaskbar = True
    End Sub

    Private Sub 終了ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了ToolStripMenuItem.Click
        bCloseFlag = True
        Me.Close()
    End Sub


    ''' <summary>
    ''' A close that was not preceded by an exit path is cancelled and turned into minimizing
    ''' without a taskbar button, so the timer keeps checking. FormClosed and writeConfig run only
    ''' for real exits.
    ''' </summary>
    Private Sub Form1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If bCloseFlag = False Then
            WindowState = FormWindowState.Minimized
            ShowInTaskbar = False
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' 17 is the standard Windows message ID for WM_QUERYENDSESSION.
    ''' </summary>
    Private Shared WM_QUERYENDSESSION As Integer = 17

    ''' <summary>
    ''' When Windows asks to end the session, setting bCloseFlag first lets the following close go
    ''' through, so Form1_Closing does not cancel it and hold up logoff or shutdown.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        If m.Msg = WM_QUERYENDSESSION Then
            bCloseFlag = True
        End If
        MyBase.WndProc(m)
    End Sub

    ''' <summary>
    ''' Sends through System.Web.Mail with CDO configuration fields: sendusing 2 sends over the
    ''' network to the given SMTP server on port 25, and smtpauthenticate 1 uses basic
    ''' authentication with user1 and pass1. The subject comes from the Subject field, not from a
    ''' parameter. Failures are logged and then rethrown to the caller.
    ''' </summary>
    Public Sub sendMail(ByVal mailFrom1 As String, ByVal mailTo1 As String, ByVal SMTPServer1 As String, ByVal user1 As String, ByVal pass1 As String, ByVal body1 As String)
        Try
            Dim omsg As MailMessage = New MailMessage()
            omsg.From = mailFrom1
            omsg.To = mailTo1
            omsg.Subject = Subject
            omsg.Body = body1
            omsg.Fields("http://schemas.microsoft.com/cdo/configuration/sendusing") = 2
            omsg.Fields("http://schemas.microsoft.com/cdo/configuration/smtpserver") = SMTPServer1
            omsg.Fields("http://schemas.microsoft.com/cdo/configuration/smtpserverport") = 25
            omsg.Fields("http://schemas.microsoft.com/cdo/configuration/smtpauthenticate") = 1
            omsg.Fields("http://schemas.microsoft.com/cdo/configuration/sendusername") = user1
            omsg.Fields("http://schemas.microsoft.com/cdo/configuration/sendpassword") = pass1
            SmtpMail.SmtpServer = SMTPServer1
            SmtpMail.Send(omsg)
        Catch ex As Exception
            log(ex.Message)
            Throw ex
        End Try

    End Sub

    Private Sub 注文画面を開くToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 注文画面を開くToolStripMenuItem.Click
        If DataGridView1.SelectedRows.Count = 0 Then Return
        Dim index As Integer = DataGridView1.SelectedRows(0).Index
        Dim asin As String = DataGridView1.Item(1, index).Value
        openOrderWindow(asin)
    End Sub


    ''' <summary>
    ''' Opens a visible, late-bound browser window on the item's product page. Errors are shown in a
    ''' message box and are not rethrown.
    ''' </summary>
    Public Sub openOrderWindow(ByVal asin As String)
        Try


            Dim objIE
            objIE = CreateObject("InternetExplorer.Application")
            objIE.Visible = True
            objIE.Navigate("http://www.amazon.co.jp/gp/product/" & asin & "?ie=UTF8&tag=YOUR_ASSOCIATE_TAG&linkCode=as2&camp=247&creative=1211&creativeASIN=" & asin)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "エラー")
        End Try
    End Sub

    Private Sub 設定ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 設定ToolStripMenuItem1.Click
        Dim settingform As Setting = New Setting
        settingform.form1 = Me
        settingform.Show()

    End Sub

    ''' <summary>
    ''' Encrypts UTF-8 text with DES and returns Base64. The key and the IV both come from the same
    ''' key string, so the same plaintext always gives the same output. FlushFinalBlock must run
    ''' before ms.ToArray so the final padded block is included.
    ''' </summary>
    Shared Function EncryptString(ByVal str As String, ByVal key As String) As String
        Dim strBytes() As Byte = System.Text.Encoding.UTF8.GetBytes(str)

        Dim des As New System.Security.Cryptography.DESCryptoServiceProvider()
        '共有鍵を設定する
        Dim keyBytes() As Byte = System.Text.Encoding.UTF8.GetBytes(key)
        ' DES uses an 8-byte key and an 8-byte IV, so the key bytes are fitted to each length.
        des.Key = ResizeBytesArray(keyBytes, des.Key.Length)
        des.IV = ResizeBytesArray(keyBytes, des.IV.Length)

        '暗号化する
        Dim ms As New System.IO.MemoryStream()
        Dim encStream As New System.Security.Cryptography.CryptoStream( _
            ms, des.CreateEncryptor(), _
            System.Security.Cryptography.CryptoStreamMode.Write)
        encStream.Write(strBytes, 0, strBytes.Length)
        encStream.FlushFinalBlock()
        Dim encBytes() As Byte = ms.ToArray()

        '閉じる
        encStream.Close()
        ms.Close()

        'Base64で文字列に変更して結果を返す
        Return System.Convert.ToBase64String(encBytes)
    End Function

    ''' <summary>
    ''' The exact inverse of EncryptString: the same key string produces the same key and IV.
    ''' </summary>
    Shared Function DecryptString(ByVal str As String, _
            ByVal key As String) As String
        Dim des As New System.Security.Cryptography.DESCryptoServiceProvider()
        '共有鍵を設定する
        Dim keyBytes() As Byte = System.Text.Encoding.UTF8.GetBytes(key)
        des.Key = ResizeBytesArray(keyBytes, des.Key.Length)
        des.IV = ResizeBytesArray(keyBytes, des.IV.Length)

        '復号化する
        'Base64で文字列をByte型配列に戻す
        Dim strBytes() As Byte = System.Convert.FromBase64String(str)
        'バイト型配列をストリームとして開く
        Dim ms As New System.IO.MemoryStream(strBytes)
        '復号化する
        Dim decStream As New System.Security.Cryptography.CryptoStream( _
            ms, des.CreateDecryptor(), _
            System.Security.Cryptography.CryptoStreamMode.Read)
        '復号化されたデータを取り出す
        Dim decReader As New System.IO.StreamReader( _
            decStream, System.Text.Encoding.UTF8)
        ' ReadToEnd reads the CryptoStream to its end, which strips the padding; bad padding, for
        ' example from a different key, can raise an exception here.
        Dim result As String = decReader.ReadToEnd()

        '閉じる
        decReader.Close()
        decStream.Close()
        ms.Close()

        Return result
    End Function

    ''' <summary>
    ''' Fits the key bytes to newSize. Shorter input is copied and the rest stays zero; longer input
    ''' is folded by XORing byte i into position i mod newSize. Example: 10 bytes into 8 fills
    ''' positions 0 to 7, then XORs byte 8 into position 0 and byte 9 into position 1.
    ''' </summary>
    Private Shared Function ResizeBytesArray(ByVal bytes() As Byte, _
            ByVal newSize As Integer) As Byte()
        Dim newBytes(newSize - 1) As Byte
        If bytes.Length <= newSize Then
            'もとの配列の方が小さい時
            'コピーする
            For i As Integer = 0 To bytes.Length - 1
                newBytes(i) = bytes(i)
            Next i
        Else
            'もとの配列の方が大きい時
            '新しい配列の大きさごとに XOR をとる
            Dim j As Integer = 0
            For i As Integer = 0 To bytes.Length - 1
                newBytes(j) = CByte(newBytes(j) Xor bytes(i))
                j += 1
                If newBytes.Length <= j Then
                    j = 0
                End If
            Next i
        End If

        Return newBytes
    End Function
   
    Private Sub バージョン情報ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報ToolStripMenuItem.Click
        Dim versionForm As Version = New Version
        versionForm.Show()
        versionForm.Button2.Focus()
    End Sub

    ''' <summary>
    ''' Handles DocumentComplete for order windows created in MyBackgroundWorkHandler. The browser
    ''' can raise this event off the UI thread, so the handler re-invokes itself on the UI thread
    ''' before touching the grid. Order data comes from properties stored on the window. Most
    ''' matches are final outcomes that delete the page file, drop the IECollection entry and quit
    ''' the window unless debug; the one-click retry and the password fill navigate again instead.
    ''' </summary>
    Public Sub object_DocumentComplete(ByVal pDisp As Object, ByRef URL As Object)
        If InvokeRequired Then
            Invoke(New DWebBrowserEvents2_DocumentCompleteEventHandler(AddressOf object_DocumentComplete), New Object() {pDisp, URL})
            Return
        End If
        Dim IE As InternetExplorer = pDisp


        Dim filePath As String = IE.GetProperty("filePath")
        Dim asin As String = IE.GetProperty("asin")
        Dim orderCount As Integer = IE.GetProperty("order")
        Dim index As Integer = IE.GetProperty("index")
        Dim productName As String = IE.GetProperty("productName")
        Dim turbo As Integer = IE.GetProperty("turbo")


        ' On the checkout sign-in page, the error text means the stored password was rejected, and
        ' a thank-you text means the order went through.
        If IE.LocationURL.Contains("https://www.amazon.co.jp/gp/flex/checkout/sign-in/select.html") Then

            If IE.Document.documentElement.innerText.Contains("内容に不備があります") Then
                log("サイン・インに失敗しました。設定されているパスワードが正しいか確認してください。")
                My.Computer.FileSystem.DeleteFile(filePath)
                IECollection.Remove(filePath)
                If debug = False Then
                    IE.Quit()
                End If
            ElseIf IE.Document.documentElement.innerText.Contains("ありがとうございます。") Or IE.Document.documentElement.innerText.Contains("ありがとうございました。") Then


                If autoRetry = True Then

                    ' With autoRetry, the count is decremented only here, starting from the count
                    ' captured when order was called. Example: an order started with 3 sets the
                    ' cell to 2; since 2 > 1, another order starts just below.
                    DataGridView1.Item(3, index).Value = orderCount - 1

                End If

                ' Without autoRetry, checkItems already decremented the count when the order
                ' started. If some count remains, it is decremented again and the next order
                ' starts. Example: a cell of 2 at check time leaves 1 after checkItems; success
                ' here sets it to 0 and orders once more.
                If autoRetry = False And DataGridView1.Item(3, index).Value > 0 Then
                    DataGridView1.Item(3, index).Value = DataGridView1.Item(3, index).Value - 1

                    order(index)

                End If

                If autoRetry = True And DataGridView1.Item(3, index).Value > 1 Then

                    order(index)

                End If

                log(productName + "の注文に成功しました。")

                My.Computer.FileSystem.DeleteFile(filePath)
                IECollection.Remove(filePath)

                If orderSound = True Then
                    My.Computer.Audio.Play(soundFile)
                End If

                If orderMail = True Then
                    ' sendMail rethrows, so a mail failure leaves this handler before IE.Quit and
                    ' the window stays open; the file and the IECollection entry are already gone
                    ' by then.
                    sendMail(mailFrom, mailTo, SMTPServer, user, pass, productName & "の注文が成功しました。")
                End If

                If debug = False Then
                    IE.Quit()
                End If
            End If
        End If

        ' A sign-in page asking for an email address means the browser session is not signed in,
        ' so the order cannot proceed.
        If IE.LocationURL.Contains("https://www.amazon.co.jp/gp/sign-in.html") Then
            Dim docs As Object = IE.Document
            If docs.documentElement.innerText.Contains("Ｅメールアドレスを入力してください") Then

                log(productName + "の注文に失敗しました。AmazonのサイトにInternetExplorerでサインインしてください")

                My.Computer.FileSystem.DeleteFile(filePath)
                IECollection.Remove(filePath)

                If debug = False Then
                    IE.Quit()
                End If
            End If
        End If

        If IE.LocationURL.Contains("http://www.amazon.co.jp/gp/errors/system-error.html") Then
            Dim docs As Object = IE.Document

            If docs.documentElement.innerText.Contains("エラー") Then
                log(productName + "の注文に失敗しました。システムエラーが発生したようです。")
                My.Computer.FileSystem.DeleteFile(filePath)
                IECollection.Remove(filePath)
                If debug = False Then
                    IE.Quit()
                End If
            End If
        End If

        ' The one-click page is where the posted order form lands. The three text checks below run
        ' independently on the same page.
        If IE.LocationURL.Contains("https://www.amazon.co.jp/gp/one-click/one-click") Then
            Dim docs As Object = IE.Document
            If docs.documentElement.innerText.Contains("申し訳ありません") Then
                log(productName + "の注文に失敗しました。IEでログインがされていないか、在庫がなくなっていた可能性があります。")

                ' VB's And binds tighter than Or. A retry needs turbo enabled and fewer than
                ' turboNum retries so far; with autoRetry, the row's count must also still be
                ' positive. Re-navigating the same local file posts the order again, and the
                ' incremented counter is stored back on the window. VB's And does not
                ' short-circuit, so the grid cell is read even when other terms are False.
                If autoRetry = True And turbo < turboNum And enableTurbo = True And DataGridView1.Item(3, index).Value > 0 Or autoRetry = False And turbo < turboNum And enableTurbo = True Then
                    turbo = turbo + 1
                    IE.PutProperty("turbo", turbo)
                    IE.Navigate(filePath)

                Else

                    My.Computer.FileSystem.DeleteFile(filePath)
                    IECollection.Remove(filePath)

                    If debug = False Then
                        IE.Quit()
                    End If
                End If

            End If

            If docs.documentElement.innerText.Contains("重要なお知らせ") Then
                log(productName + "の注文に失敗しました。1-Clickの設定に問題がある可能性があります。")


                My.Computer.FileSystem.DeleteFile(filePath)
                IECollection.Remove(filePath)

                If debug = False Then
                    IE.Quit()
                End If
            End If

            ' A password prompt without an email prompt is answered by filling userPassword from
            ' application settings and clicking every image input on the page. The resulting
            ' navigation raises DocumentComplete again, and any DOM failure here becomes a final
            ' outcome.
            If docs.documentElement.innerText.Contains("パスワードを入力してください") And Not docs.documentElement.innerText.Contains("Ｅメールアドレスを入力してください") Then

                Try
                    Dim inputpassword As Object = IE.Document.getElementById("userPassword")
                    inputpassword.value = My.Settings.AmazonPassword
                    Dim inputs As Object = IE.Document.getElementsByTagName("input")

                    For Each inputObj As Object In inputs

                        If inputObj.Type = "image" Then


                            inputObj.Click()

                        End If
                    Next
                Catch ex As Exception
                    log(productName + "の注文に失敗しました。" + ex.Message)
                    My.Computer.FileSystem.DeleteFile(filePath)
                    IECollection.Remove(filePath)
                    If debug = False Then
                        IE.Quit()
                    End If
                End Try

            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs on a background worker started by order. It writes a uniquely named local page (the
    ''' ASIN plus a GUID without hyphens) that posts the ASIN and a tag to the one-click endpoint as
    ''' soon as it loads, then opens a browser window on that page. The order data is stored on the
    ''' window with PutProperty, so object_DocumentComplete can recover it from the window object
    ''' alone.
    ''' </summary>
    Public Sub MyBackgroundWorkHandler(ByVal sender As Object, ByVal e As DoWorkEventArgs)
        Dim args As Collection = e.Argument
        Dim asin As String = args("asin")

        '読み込むとすぐに1-Clickで注文する注文ページ
        Dim filePath As String = tempDir & "\" & asin & "_" & Guid.NewGuid().ToString("N") & ".htm"
        ' HtmlAttributeEncode keeps the ASIN and the tag inside their value attributes.
        page = "<html><head><meta http-equiv=""Content-Type"" content=""text/html; charset=utf-8""></head>" & _
            "<body onload=""document.forms[0].submit()"">" & _
            "<form method=""post"" action=""https://www.amazon.co.jp/gp/one-click/one-click.html"">" & _
            "<input type=""hidden"" name=""asin"" value=""" & HttpUtility.HtmlAttributeEncode(asin) & """>" & _
            "<input type=""hidden"" name=""tag"" value=""" & HttpUtility.HtmlAttributeEncode(getTagID()) & """>" & _
            "</form></body></html>"
        File.WriteAllText(filePath, page, Encoding.UTF8)

        ' The window stays hidden unless debug is on, and IECollection keeps it under its file
        ' path until a final outcome. The handler is attached before Navigate so the first load is
        ' not missed.
        Dim IE As InternetExplorer = New InternetExplorerClass
        IE.PutProperty("filePath", filePath)
        IE.PutProperty("asin", asin)
        IE.PutProperty("order", args("order"))
        IE.PutProperty("index", args("index"))
        IE.PutProperty("productName", args("productName"))
        IE.PutProperty("turbo", 0)
        IECollection.Add(filePath, IE)
        AddHandler IE.DocumentComplete, AddressOf object_DocumentComplete
        IE.Visible = debug
        IE.Navigate(filePath)
    End Sub

    Public Sub MyCompleteHandler(ByVal sender As Object, ByVal e As _
   RunWorkerCompletedEventArgs)

    End Sub


    Private Sub Button1_Click_1(sender As System.Object, e As System.EventArgs)

        order(0)
    End Sub

    ''' <summary>
    ''' Starts one order for the grid row at index. It reads the ASIN, name and current count on the
    ''' calling thread (its callers run on the UI thread) and passes them as a keyed Collection to a
    ''' new BackgroundWorker for each call, so several orders can run at once. The count is the
    ''' value at this moment, and with autoRetry object_DocumentComplete computes the new count from
    ''' it.
    ''' </summary>
    Public Sub order(ByVal index As Integer)
        ' 非同期処理の設定をおこなう
        Dim normalWorker As System.ComponentModel.BackgroundWorker = _
              New System.ComponentModel.BackgroundWorker()


        AddHandler normalWorker.DoWork, AddressOf MyBackgroundWorkHandler
        AddHandler normalWorker.RunWorkerCompleted, AddressOf MyCompleteHandler


        Dim asin As String = DataGridView1.Item(1, index).Value
        Dim productName As String = DataGridView1.Item(2, index).Value
        Dim orderCount As Integer = DataGridView1.Item(3, index).Value
        Dim args As Collection = New Collection()
        args.Add(asin, "asin")
        args.Add(orderCount, "order")
        args.Add(index, "index")
        args.Add(productName, "productName")

        normalWorker.RunWorkerAsync(args)
    End Sub

    ''' <summary>
    ''' When called off the UI thread, Invoke re-runs this method on the UI thread and blocks the
    ''' caller until TextBox1 is updated.
    ''' </summary>
    Private Sub SetText(ByVal text As String)
        If TextBox1.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf SetText)
            Me.Invoke(d, New Object() {text})

        Else
            TextBox1.Text = text
        End If
    End Sub


    Private Sub 最新版の確認ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 最新版の確認ToolStripMenuItem.Click

        Dim IE As InternetExplorer = Nothing
        Try
            IE = New InternetExplorerClass
            IE.Navigate("http://www.amaban.example/amaban/version.txt")

            While IE.Busy
                System.Threading.Thread.Sleep(100)
            End While
            Dim latestVersion As String = IE.Document.documentElement.innerText.Split("@")(1)

            If New System.Version(Application.ProductVersion) >= New System.Version(latestVersion) Then
                MsgBox("お使いのバージョンは最新版です。", , "あまばん")
                IE.Quit()
            End If

            If New System.Version(Application.ProductVersion) < New System.Version(latestVersion) Then
                IE.Quit()
                Dim result As Integer = MsgBox("新しいバージョンが見つかりました。最新版をダウンロードしますか？", MsgBoxStyle.OkCancel)

                If (result = MsgBoxResult.Ok) Then
                    IE = New InternetExplorerClass
                    IE.Navigate("http://www.amaban.example/amaban/")
                    IE.Visible = True
                End If

            End If
        Catch ex As Exception
            If IE IsNot Nothing Then IE.Quit()
            MsgBox("最新版の取得に失敗しました。", MsgBoxStyle.Exclamation)
        End Try

    End Sub

    Private Sub 商品名で追加ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 商品名で追加ToolStripMenuItem.Click
        Dim itemlistform As ItemList = New ItemList
        itemlistform.form1 = Me
        itemlistform.Show()
        itemlistform.TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Clears every row after confirmation; the file changes only when writeConfig runs on close.
    ''' </summary>
    Private Sub 商品のクリアToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 商品のクリアToolStripMenuItem.Click
        Dim result As Integer = MsgBox("商品を全て削除してよろしいですか？", MsgBoxStyle.OkCancel, "商品のクリア")
        If result = MsgBoxResult.Ok Then
            DataGridView1.Rows.Clear()
        End If

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim itemlistform As ItemList = New ItemList
        itemlistform.form1 = Me
        itemlistform.Show()
        itemlistform.TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Opens browserTest.htm from the current directory in a visible window, so the user can
    ''' confirm that local pages with script run, which the order pages depend on.
    ''' </summary>
    Private Sub ブラウザ設定テストToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ブラウザ設定テストToolStripMenuItem.Click

        MsgBox("OKをクリックするとブラウザが起動します。ブラウザにテスト成功！と表示されれば成功です。" & System.Environment.NewLine & _
        "情報バーが表示される場合。ツール＞インターネットオプション＞詳細設定と進み、" & System.Environment.NewLine & _
        "[マイコンピュータのファイルでのアクティブコンテンツの実行を許可する]にチェックを入れてください。", , "ブラウザテスト")

        'テストデータの立ち上げ
        Dim IE As InternetExplorer = New InternetExplorerClass
        IE.Visible = True
        IE.Navigate(System.IO.Directory.GetCurrentDirectory() + "\browserTest.htm")
        Exit Sub
    End Sub

    ''' <summary>
    ''' Returns the user's tag only when it has at least three characters and Rnd() exceeds 0.6. Rnd
    ''' returns values in [0, 1), so that is about 40% of calls; otherwise the fixed tag is
    ''' returned. It is called once for each order page.
    ''' </summary>
    Private Function getTagID() As String
        Dim defaultTagID As String = "YOUR_ASSOCIATE_TAG"

        If tagid.Length < 3 Then

            Return defaultTagID
        End If

        If Rnd() > 0.6 Then
            Return tagid
        Else
            Return defaultTagID
        End If

    End Function

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs)
        MsgBox(getTagID())
    End Sub

    ''' <summary>
    ''' One handler serves both the button and the menu item, so both paths go through startCheck.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click, チェック開始BToolStripMenuItem.Click
        startCheck()
    End Sub

    Private Sub Button2_Click_1(sender As System.Object, e As System.EventArgs) Handles Button2.Click, チェック停止PToolStripMenuItem.Click
        stopCheck()
    End Sub

    ''' <summary>
    ''' Starts Timer1 without resetting Label1, so the countdown resumes from where stopCheck left
    ''' it. The start and stop controls are kept in opposite enabled states.
    ''' </summary>
    Private Sub startCheck()
        Timer1.Start()
        Button3.Enabled = False
        Button2.Enabled = True
        チェック停止PToolStripMenuItem.Enabled = True
        チェック開始BToolStripMenuItem.Enabled = False
        log("在庫チェックを開始しました。")
    End Sub

    ''' <summary>
    ''' Stopping the timer does not cancel a check already running on the worker; checking stays
    ''' True until that check completes.
    ''' </summary>
    Private Sub stopCheck()
        Timer1.Stop()
        Button2.Enabled = False
        Button3.Enabled = True
        チェック停止PToolStripMenuItem.Enabled = False
        チェック開始BToolStripMenuItem.Enabled = True
        log("在庫チェックを停止しました。")
    End Sub


    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs)
        order(0)
    End Sub

    Private Sub Button4_Click_1(sender As System.Object, e As System.EventArgs)
        order(0)
    End Sub

    ''' <summary>
    ''' Opens Form2 with a reference back to this form.
    ''' </summary>
    Private Sub 商品を直接追加ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 商品を直接追加ToolStripMenuItem.Click
        Dim itemForm As Form2 = New Form2
        itemForm.form1 = Me
        itemForm.Show()

    End Sub
End Class
