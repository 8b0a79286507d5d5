''' <summary>
''' The Motorola (Symbol) barcode reader shared by the forms. A form calls InitReader in Load,
''' points MyEventHandler at its read handler and posts a read with StartRead. When the read
''' completes, MyReaderData holds it and MyEventHandler runs on the UI thread; the handler posts
''' the next read with StartRead. StopRead withdraws the posted read and TermReader releases the
''' reader when the form closes.
''' </summary>
Module Scanning

    Public MyEventHandler As EventHandler = Nothing
    Public MyReaderData As Symbol.Barcode.ReaderData = Nothing

    Private m_Reader As Symbol.Barcode.Reader = Nothing

    ''' <summary>
    ''' Creates the reader, or keeps the one a form already created. False when it cannot be
    ''' created.
    ''' </summary>
    Public Function InitReader() As Boolean
        Try
            If m_Reader Is Nothing Then
                m_Reader = New Symbol.Barcode.Reader()
                AddHandler m_Reader.ReadNotify, AddressOf m_Reader_ReadNotify
            End If
            Return True
        Catch ex As Exception
            ErrorLog("Scanning_InitReader", ex.Message)
            m_Reader = Nothing
            Return False
        End Try
    End Function

    ''' <summary>Posts a read; a read already posted stays the one posted.</summary>
    Public Sub StartRead()
        If m_Reader IsNot Nothing Then m_Reader.Read()
    End Sub

    Public Sub StopRead()
        If m_Reader IsNot Nothing Then m_Reader.CancelRead()
    End Sub

    Public Sub TermReader()
        If m_Reader Is Nothing Then Exit Sub
        m_Reader.CancelRead()
        RemoveHandler m_Reader.ReadNotify, AddressOf m_Reader_ReadNotify
        m_Reader.Dispose()
        m_Reader = Nothing
    End Sub

    Private Sub m_Reader_ReadNotify(ByVal sender As Object, ByVal data As Symbol.Barcode.ReaderData)
        MyReaderData = data
        If MyEventHandler IsNot Nothing Then MyEventHandler(sender, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' 0 = good, 1 = warning or empty scan, 2 = bad, 3 = very bad; played on the Motorola
    ''' beeper by clsScanner.myMOTOBeep.
    ''' </summary>
    Public Sub myBeep(ByVal intBeepType As Integer)
        clsScanner.myMOTOBeep(intBeepType)
    End Sub

End Module
