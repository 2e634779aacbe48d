' Keeps check-print templates and a list of payee names in one typed dataset, saved as XML in
' CheckPrint.Data beside the executable. STRCheckPrint carries one template between callers and
' the dataset. Every DAL method reaches the data through the shared DS property, and each change
' ends with "DS = DS", whose setter writes the whole dataset back to the file.
Imports System.IO

Public Structure STRCheckPrint
    Dim ID As Integer
    Private _Name As String
    Property Name() As String
        Get
            ' Trimming a Nothing value throws, so Name must be set before it is read.
            Name = CurrencyTextBox.Text.FixString(_Name.Trim)
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property
    Dim RPT As String
    Dim Pic As Byte()
    ReadOnly Property IMG() As Image
        Get
            ' Pic must hold bytes first, because getInfo leaves it Nothing when the stored picture
            ' is empty, and a MemoryStream cannot be built from Nothing.
            Dim ms As New MemoryStream(Pic)
            IMG = Image.FromStream(ms)
        End Get
    End Property
End Structure


Public Class DAL
    Private Shared _ds As DSCheckPrint = Nothing
    ''' <summary>
    ''' Loaded once on first use. A missing data file leaves an empty dataset; an unreadable
    ''' one is reported, so no save overwrites it.
    ''' Assigning writes the whole dataset to the file, so "DS = DS" saves after each change.
    ''' </summary>
    Public Shared Property DS() As DSCheckPrint
        Get
            If IsNothing(_ds) Then
                _ds = New DSCheckPrint
                Try
                    _ds.ReadXml(Application.StartupPath & "\CheckPrint.Data")
                Catch ex As Exception
                    If IO.File.Exists(Application.StartupPath & "\CheckPrint.Data") Then
                        _ds = Nothing
                        Throw
                    End If
                End Try

            End If

            Return _ds
        End Get
        Set(value As DSCheckPrint)
            _ds = value
            _ds.WriteXml(Application.StartupPath & "\CheckPrint.Data")
        End Set
    End Property
    Public Shared Function Add(ByVal Str As STRCheckPrint) As Integer
        DS.CheckTemplate.Rows.Add()
        Dim DR As DSCheckPrint.CheckTemplateRow
        ' The row just added is the last one, so it is fetched by index and filled in before the
        ' save.
        DR = DS.CheckTemplate(DS.CheckTemplate.Rows.Count - 1)
        With DR
            .RPT = Str.RPT
            .Name = Str.Name
            .Pic = Str.Pic
        End With
        DS = DS
    End Function
    Public Shared Function getInfo(ByVal ID As Integer) As STRCheckPrint
        Dim STR As New STRCheckPrint
        Dim DV As New DataView
        DV.Table = DS.CheckTemplate
        ' The filter matches the ID exactly; for example, ID 5 gives "ID=5". Only a single match
        ' counts as found.
        DV.RowFilter = "ID=" & ID.ToString
        If DV.Count = 1 Then
            With STR
                .Name = DV.Item(0).Item("Name").ToString
                If Not IsDBNull(DV.Item(0).Item("Pic")) Then
                    .Pic = DV(0).Item("Pic")
                End If
                .RPT = DV.Item(0).Item("RPT").ToString
                .ID = ID
            End With
        Else
            ' When no row matches, or more than one does, the result has ID 0 and empty fields
            ' besides the message, so callers can test the ID.
            STR.ID = 0
            MsgBox("خطا، هیچ گزارش چاپ چکی با شماره مورد نظر یافت نشد")
        End If
        Return STR
    End Function
    ''' <summary>
    ''' Scans the rows in order and updates only the first row with the same ID. The file is written
    ''' only when a row is found; otherwise the result is False and nothing is saved.
    ''' </summary>
    Public Shared Function Edit(ByVal str As STRCheckPrint) As Boolean
        With DS
            For i As Integer = 0 To .CheckTemplate.Rows.Count - 1
                If .CheckTemplate(i).ID = str.ID Then
                    .CheckTemplate(i).Name = str.Name
                    .CheckTemplate(i).RPT = str.RPT
                    .CheckTemplate(i).Pic = str.Pic
                    DS = DS
                    Return True
                End If
            Next
        End With
        Return False
    End Function
    Public Shared Function Delete(ByVal ID As Integer) As Boolean
        With DS
            For i As Integer = 0 To .CheckTemplate.Rows.Count - 1
                If .CheckTemplate(i).ID = ID Then
                    ' The row is marked deleted and taken out of the table, so later loops over
                    ' the rows no longer meet it, and the dataset is saved straight away.
                    .CheckTemplate(i).Delete()
                    .CheckTemplate.AcceptChanges()
                    DS = DS
                    Return True
                End If
            Next
        End With
        Return False
    End Function
    Public Shared Function IMGToBinary(ByVal fileName As String) As Byte()
        ' A missing file gives Nothing rather than an error. This is the same empty Pic that
        ' getInfo gives for a template without a picture.
        If Not File.Exists(fileName) Then
            Return Nothing
        End If
        Dim fs As New FileStream(fileName, FileMode.Open, FileAccess.Read)
        Dim br As New BinaryReader(fs)
        ' Reads the whole file in one call. The length must fit in an Integer, or Convert.ToInt32
        ' throws an OverflowException.
        Dim arr As Byte() = br.ReadBytes(Convert.ToInt32(br.BaseStream.Length))
        br.Close()
        Return arr
    End Function
    Public Shared Sub AddDarVajhe(ByVal DarVajhe As String)
        DarVajhe = DarVajhe.Trim
        With DS
            For i As Integer = 0 To .DarVajhe.Rows.Count - 1
                ' Both sides are trimmed before an exact, case-sensitive comparison, so " X "
                ' matches a stored "X". A duplicate leaves the method without adding a row and
                ' without writing the file.
                If DarVajhe = .DarVajhe(i).Name.Trim Then
                    Exit Sub
                End If
            Next
            .DarVajhe.Rows.Add()

            .DarVajhe(.DarVajhe.Rows.Count - 1).Name = DarVajhe

            DS = DS
        End With
    End Sub
    Public Shared Function ResetDarVajhe() As Boolean
        With DS
            ' Removes every payee row at once, and the empty list is then written to the file.
            .DarVajhe.Rows.Clear()
            DS = DS
        End With
    End Function

    Public Sub Reset()
        ' If the data file is missing, it is first recreated from the copy embedded in the
        ' resources, so the ReadXml below has a file to load.
        If Not IO.File.Exists(Application.StartupPath & "\CheckPrint.Data") Then
            System.IO.File.WriteAllBytes(Application.StartupPath & "\CheckPrint.Data", My.Resources.CheckPrint)
        End If
        _ds = New DSCheckPrint
        _ds.Tables.Clear()
        _ds.Dispose()
        _ds = New DSCheckPrint
        _ds.ReadXml(Application.StartupPath & "\CheckPrint.Data")
    End Sub
End Class
