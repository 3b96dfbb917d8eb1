' Application entry point and shared data helpers. Main sets the Italian culture, loads SQL Server
' settings from app_config.xml next to the executable into the MSQL_ fields, and then shows the
' main form modally. Those fields are combined into m_ConnectionString, which OpenConnection,
' getConnection and ExecuteQuery share. getDataTable and ExecuteQuery each open their own
' connection unless one is passed in. Errors are mostly reported through MsgBoxExt, which builds a
' frmMsgBox, sets its fields and returns the user's choice. The module also holds menu label
' texts, theme colours, and grid, speech and sound helpers.
Imports System.Data.SqlClient
Module mdlGenerale

    ''' <summary>
    ''' Shared connection used by OpenConnection and CloseConnection; OpenConnection swaps in a new
    ''' instance whenever this one is not already open.
    ''' </summary>
    Public connDB As New SqlConnection
    Public m_ConnectionString As String = ""
    Public m_poi_speack As Boolean = False

    Public MSQL_Name As String = String.Empty
    Public MSQL_Server As String = ".\"
    Public MSQL_User As String = "sa"
    Public MSQL_Password As String = "YOUR_SQL_PASSWORD"
    Public MSQL_Database As String = "NetFood"
    Public MSQL_Group As String = String.Empty
    Public MSQL_Master As String = String.Empty

    ''' <summary>
    ''' Display texts for the daily menu header, three course categories and a footer listing bread
    ''' and takeaway-container prices.
    ''' </summary>
    Public LABEL_HEADER_1 As String = "MENU' DEL GIORNO"
    Public LABEL_CATEGORIA_1 As String = "ANTIPASTI"
    Public LABEL_CATEGORIA_2 As String = "PRIMI"
    Public LABEL_CATEGORIA_3 As String = "SECONDI"
    Public LABEL_FOOTER_1 As String = "PANE € 2,00 AL PZ - CONTENITORE ASPORTO € 1,5 AL PZ"

    <STAThread()>
    Public Sub Main()

        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)

        ' Both the application and the thread use it-IT, so numbers and currency format with a
        ' comma decimal, e.g. 2,00.
        Application.CurrentCulture = New System.Globalization.CultureInfo("it-IT")
        System.Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.GetCultureInfo("it-IT")

        ' Settings are loaded before the main form is shown, so the MSQL_ fields hold the file's
        ' values rather than the defaults above.
        getXMLConnection()
        frmMain.ShowDialog()
        frmMain.Dispose()

    End Sub

    Public Sub getXMLConnection(Optional bolExit As Boolean = True)

        Dim ds As New DataSet
        Dim xmlFile As String
        Dim tbx As DataTable

        xmlFile = My.Application.Info.DirectoryPath & "\app_config.xml"
        tbx = New DataTable

        ' From here errors are skipped and execution moves to the next statement instead of
        ' throwing.
        On Error Resume Next

        If IO.File.Exists(xmlFile) Then
            ds.ReadXml(xmlFile)
        Else
            ' A missing file ends the program: the one-button message closes itself after 2.5
            ' seconds, then End terminates the process.
            MsgBoxExt("Configurazion File: " & xmlFile & " not found!", True, True)
            End
        End If

        ' Only the first row of the server table is read.
        tbx = ds.Tables("server")
        If tbx.Rows.Count > 0 Then
            MSQL_Server = tbx.Rows(0)("sql_ip").ToString
            MSQL_Database = tbx.Rows(0)("sql_db").ToString
            MSQL_User = tbx.Rows(0)("sql_user").ToString
            ' The user name is lower-cased before every "nfood_" is removed, e.g. "NFOOD_Cassa"
            ' becomes "cassa"; the password keeps its case and loses only lowercase "nfood_".
            MSQL_User = Replace(MSQL_User.ToLower, "nfood_", "")
            MSQL_Password = tbx.Rows(0)("sql_password").ToString
            MSQL_Password = Replace(MSQL_Password, "nfood_", "")
        End If
        tbx.Dispose()

    End Sub

    Public Function OpenConnection() As Boolean
        On Error Resume Next

        ' An already open shared connection is reused as is.
        If connDB.State = ConnectionState.Open Then
            Return True
        End If

        ' With an empty user name, the previously built connection string is used unchanged.
        If MSQL_User <> String.Empty Then
            m_ConnectionString = "Data Source=" & MSQL_Server & ";Initial Catalog=" & MSQL_Database & ";Persist Security Info=True;User ID=" & MSQL_User & ";Password=" & MSQL_Password & ";"
        End If

        connDB = New SqlConnection
        connDB.ConnectionString = m_ConnectionString
        connDB.Open()

        ' Under On Error Resume Next a failed Open shows up only through Err here; the message is
        ' shown, Err is cleared so later checks start clean, and False is returned.
        If Err.Number <> 0 Then
            MsgBoxExt(Err.Description, True, True)
            Err.Clear()
            OpenConnection = False
        Else
            OpenConnection = True
        End If
    End Function

    ''' <summary>
    ''' Works like OpenConnection but on the caller's connection: the ByRef parameter is replaced by
    ''' the newly opened instance, and the error message can be suppressed.
    ''' </summary>
    Public Function getConnection(ByRef oConnection As SqlConnection, Optional bolErrorMessage As Boolean = True) As Boolean

        On Error Resume Next

        If oConnection.State = ConnectionState.Open Then
            Return True
        End If

        If MSQL_User <> String.Empty Then
            m_ConnectionString = "Data Source=" & MSQL_Server & ";Initial Catalog=" & MSQL_Database & ";Persist Security Info=True;User ID=" & MSQL_User & ";Password=" & MSQL_Password & ";"
        End If

        oConnection = New SqlConnection
        oConnection.ConnectionString = m_ConnectionString
        oConnection.Open()
        If Err.Number <> 0 Then
            If bolErrorMessage Then MsgBoxExt(Err.Description, True, True)
            Err.Clear()
            getConnection = False
        Else
            getConnection = True
        End If

    End Function

    Public Sub CloseConnection()
        If connDB.State = ConnectionState.Open Then
            connDB.Close()
        End If
    End Sub

    ''' <summary>
    ''' Returns the first table of the result; if the connection or the query fails, it returns a
    ''' new empty DataTable rather than Nothing, so callers can read Rows.Count directly.
    ''' </summary>
    Public Function getDataTable(ByVal strSQL As String, Optional ByVal sTableName As String = "Table", Optional oConnection As SqlConnection = Nothing, Optional bolErrorMessage As Boolean = True) As DataTable

        Dim oCn As New SqlConnection
        Dim oDa As New SqlDataAdapter
        Dim oDs As New DataSet
        Dim oTable As New DataTable

        Try
            If oConnection Is Nothing Then
                If Not getConnection(oCn, bolErrorMessage) Then
                    Return oTable
                End If
                oDa = New SqlDataAdapter(strSQL, oCn)
            Else
                oDa = New SqlDataAdapter(strSQL, oConnection)
            End If
            oDa.Fill(oDs, sTableName)
            oTable = oDs.Tables(0)
        Catch ex As Exception
            If bolErrorMessage Then
                MsgBoxExt(Err.Description, True, True)
            End If
        End Try

        oDs.Dispose()
        oDa.Dispose()
        ' Disposing oCn closes the connection that getConnection placed there; a caller-supplied
        ' connection is left open.
        oCn.Dispose()


        Return oTable

    End Function

    Public Sub uiFormatGrid(ByRef dg As DataGridView)

        dg.BorderStyle = BorderStyle.None
        dg.GridColor = Color.FromArgb(240, 240, 240)
        dg.AllowUserToAddRows = False
        dg.AllowUserToDeleteRows = False
        dg.AllowUserToOrderColumns = False
        dg.AllowUserToResizeColumns = False
        dg.AllowUserToResizeRows = False
        dg.MultiSelect = False
        ' Rows are 90 pixels high to fit the 46-point bold font.
        dg.RowTemplate.Height = 90
        dg.DefaultCellStyle.Font = New Font("Segoe UI", 46, FontStyle.Bold)

        dg.MultiSelect = False
        dg.ReadOnly = True
        dg.Refresh()
    End Sub

    Public Function SpeackText(sText As String) As Boolean

        ' Speech is off unless m_poi_speack is set, and disabled speech counts as success.
        If Not m_poi_speack Then Return True

        Dim Speaker As Object
        Dim bolResult As Boolean = True

        Try
            If m_poi_speack Then
                ' The SAPI voice is created through late binding on each call; any failure, such
                ' as SAPI being unavailable, returns False instead of throwing.
                Speaker = CreateObject("SAPI.spvoice")
                Speaker.Speak("O " & sText)
            End If
        Catch ex As Exception
            bolResult = False
        End Try

        Return bolResult

    End Function

    Public Sub PlayWaveResource(ByVal objResource As Object)
        On Error Resume Next                                        ' This sub does not report errors.
        ' Background mode returns at once, and a later call interrupts a sound that is still
        ' playing.
        My.Computer.Audio.Play(objResource, _
            AudioPlayMode.Background)    ' Play on a background thread.
    End Sub

    ''' <summary>
    ''' Callers branch on the returned result; bolSiNo only relabels the buttons, so Yes returns OK
    ''' and No returns No.
    ''' </summary>
    Public Function MsgBoxExt(ByVal sMessage As String, Optional bolSoloConferma As Boolean = False, Optional bolTimerClose As Boolean = False, Optional bolSiNo As Boolean = False, Optional oColor As System.Drawing.Color = Nothing) As DialogResult

        Dim f As New frmMsgBox
        Dim res As DialogResult

        f.m_TimerClose = bolTimerClose
        f.m_SoloConferma = bolSoloConferma
        f.m_SiNo = bolSiNo
        f.m_Message = sMessage
        f.m_Color = oColor

        res = f.ShowDialog()
        ' Disposed explicitly because a form shown with ShowDialog is not disposed when it closes.
        f.Dispose()

        Return res

    End Function


    Public Function ExecuteQuery(ByVal strSQL As String, Optional bolError As Boolean = True, Optional oConnection As SqlConnection = Nothing) As Boolean

        Dim oCn As New SqlConnection
        Dim oCm As New SqlCommand
        Dim bolRes As Boolean = False

        Try
            If oConnection Is Nothing Then
                ' If no connection string has been built yet, OpenConnection is called to build
                ' it, which also opens the shared connection; a separate local connection is then
                ' opened for this command.
                If m_ConnectionString = String.Empty Then OpenConnection()
                oCn.ConnectionString = m_ConnectionString
                oCn.Open()
                oCm.Connection = oCn
            Else
                oCm.Connection = oConnection
            End If
            oCm.CommandText = strSQL
            oCm.ExecuteNonQuery()
            bolRes = True
        Catch ex As Exception
            ' Errors here use the standard MsgBox rather than MsgBoxExt.
            If bolError Then MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            bolRes = False
        End Try

        ' Only the local connection is disposed; a caller-supplied one stays open.
        oCn.Dispose()
        oCm.Dispose()

        Return bolRes

    End Function

    ''' <summary>
    ''' Shared theme colours as RGB; the left and ready pairs use the same accent (229, 20, 111)
    ''' with white text.
    ''' </summary>
    Public m_app_left_backcolor As Color = Color.FromArgb(229, 20, 111)
    Public m_app_left_forecolor As Color = Color.FromArgb(255, 255, 255)
    Public m_app_label_forecolor As Color = Color.FromArgb(83, 54, 50)

    Public m_app_pro_backcolor As Color = Color.FromArgb(180, 180, 180)
    Public m_app_pro_forecolor As Color = Color.FromArgb(255, 255, 255)

    Public m_app_ready_backcolor As Color = Color.FromArgb(229, 20, 111)
    Public m_app_ready_forecolor As Color = Color.FromArgb(255, 255, 255)


End Module
