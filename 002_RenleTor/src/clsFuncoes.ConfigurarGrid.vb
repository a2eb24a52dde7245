' Saves and restores a DevExpress grid's column layout in a per-form text file under the
' application's Forms folder, and adds small helpers: coloring invalid editors, listing OLE DB
' tables, running SQL Server commands and queries over StringOnline, formatting CPF/CNPJ numbers,
' and converting images to and from bytes. ConfigurarGrid writes the layout when parCarregar is
' False and applies it when True. ConfigurarGridPadrao deletes that file so the designer layout
' returns the next time the form opens. The online helpers prefix every batch with SET DATEFORMAT
' dmy and report failure through a return value or the shared ErroConexaoOnline flag.
Imports System.IO
Imports VB = Microsoft.VisualBasic
Imports DevExpress.XtraGrid.Views.Base
Imports Campos
Imports System.Data.SqlClient
Partial Public Class clsFuncoes

  ''' <summary>
  ''' The file holds one line of "|"-separated entries, each
  ''' "FieldName,Visible,VisibleIndex,SortOrder,Width", as built by the save branch below; both
  ''' branches return True.
  ''' </summary>
  Public Shared Function ConfigurarGrid(ByVal parGrid As DevExpress.XtraGrid.Views.Grid.GridView, ByVal parForm As Form, ByVal parCarregar As Boolean, ByVal parPadrao As DevExpress.XtraEditors.SimpleButton) As Boolean
    'Apresenta as colunas da grid. 

    If parCarregar = True Then 'CARREGAR
      If File.Exists(My.Application.Info.DirectoryPath & "\Forms\" & parForm.Name & ".txt") = True Then
        Dim strGrid As String = LerArquivo(My.Application.Info.DirectoryPath & "\Forms\" & parForm.Name & ".txt", False)
        ' The restore-default button is enabled only when a non-empty layout is saved.
        If strGrid <> "" Then
          parPadrao.Enabled = True
        Else
          parPadrao.Enabled = False
        End If
        Dim strColuna As Array = Split(strGrid, "|")
        Dim i As Integer = 0
        ' Slots are indexed by the saved VisibleIndex, 0 to 100; a larger index throws and only
        ' that entry loses its ordering.
        Dim strOrdem(100) As String
        Dim ind As Integer = 0
        Dim x As Integer = 0
        For j As Integer = 0 To strColuna.Length - 1
          Dim StrExibir As String = strColuna(j)
          Dim Campo As Array = Split(strColuna(j), ",")
          ' Each entry has its own Try, so a bad flag, an unknown FieldName or a non-numeric index
          ' skips only that entry.
          Try
            If Campo.Length > 1 Then
              If Campo(1).ToString <> "" Then

                Dim Exibir As Boolean = Campo(1)

                If Exibir = True Then
                  ' x counts visible entries; after the decrement below it is the highest slot
                  ' expected to be filled.
                  x += 1
                  If Campo.Length > 2 Then
                    If Campo(2).ToString <> "" Then
                      Dim c As Integer = Campo(2)
                      strOrdem(c) = StrExibir
                    End If
                  End If
                  If Campo.Length > 3 Then
                    If Campo(3).ToString <> "" Then
                    End If
                  End If
                  If Campo.Length > 4 Then
                    If Campo(4).ToString <> "" Then

                    End If
                  End If
                End If
                ' Visibility is applied to hidden and visible entries alike; ordering, sort and
                ' width come only in the second pass.
                parGrid.Columns.Item(Campo(0)).Visible = Campo(1)
              End If
            End If
            i += 1
          Catch ex As Exception
          End Try
        Next
        x -= 1
        ' Walks the slots from x down to 0. Example: B saved at index 0 and A at 1 gives x = 1, so
        ' A is moved to position 0 first, then B, leaving B first and A second; at j = 2 the loop
        ' exits.
        For j As Integer = 0 To strOrdem.Length - 1
          If x >= j Then
            ' If the saved indexes are not contiguous from 0, the walk stops at the first empty
            ' slot and the remaining columns keep their current order.
            If Not strOrdem(x - j) = Nothing Then

              Dim StrExibir As String = strOrdem(x - j)
              Dim Campo As Array = Split(strOrdem(x - j), ",")

              Try
                If Campo.Length > 1 Then
                  If Campo(1).ToString <> "" Then
                    Dim Exibir As Boolean = Campo(1)
                    parGrid.Columns.Item(Campo(0)).Visible = Campo(1)
                    If Exibir = True Then
                      If Campo.Length > 2 Then
                        If Campo(2).ToString <> "" Then
                          ' Moving each column to position 0 while walking from the highest slot
                          ' down leaves the columns in saved order.
                          parGrid.Columns.Item(Campo(0)).VisibleIndex = 0
                          parGrid.Columns.Item(Campo(0)).Visible = Campo(1)
                        End If
                      End If
                      If Campo.Length > 3 Then
                        If Campo(3).ToString <> "" Then
                          parGrid.Columns.Item(Campo(0)).SortOrder = Campo(3)
                        End If
                      End If
                      If Campo.Length > 4 Then
                        If Campo(4).ToString <> "" Then
                          parGrid.Columns.Item(Campo(0)).Width = Campo(4)

                        End If
                      End If
                    End If
                  End If
                End If
                i += 1
              Catch ex As Exception
              End Try
            Else
              Exit For
            End If
          Else
            Exit For
          End If
        Next
      End If
    Else
      Dim strGrid As String = ""
      ' Every column is written in collection order, hidden ones too, so their visibility is
      ' restored as well.
      For x As Integer = 0 To parGrid.Columns.Count - 1
        Dim FieldName As String = parGrid.Columns(x).FieldName
        Dim SortOrder As String = parGrid.Columns(x).SortOrder
        Dim VisibleIndex As Integer = parGrid.Columns(x).VisibleIndex
        Dim Width As String = parGrid.Columns(x).Width
        Dim Visible As Boolean = parGrid.Columns(x).Visible
        If x = 0 Then
          strGrid = FieldName & "," & Visible & "," & VisibleIndex & "," & SortOrder & "," & Width
        Else
          strGrid = strGrid & "|" & FieldName & "," & Visible & "," & VisibleIndex & "," & SortOrder & "," & Width
        End If
      Next
      ' Any previous layout is replaced rather than appended to.
      If File.Exists(My.Application.Info.DirectoryPath & "\Forms\" & parForm.Name & ".txt") = True Then
        File.Delete(My.Application.Info.DirectoryPath & "\Forms\" & parForm.Name & ".txt")
      End If
      If File.Exists(My.Application.Info.DirectoryPath & "\Forms") = False Then
        Directory.CreateDirectory(My.Application.Info.DirectoryPath & "\Forms")
      End If
      ' The whole layout is written as one line, the form ConfigurarGrid's load branch reads back
      ' through LerArquivo.
      Dim objWriter As New System.IO.StreamWriter(My.Application.Info.DirectoryPath & "\Forms\" & parForm.Name & ".txt")
      objWriter.WriteLine(strGrid)
      objWriter.Close()
      objWriter.Dispose()
      parPadrao.Enabled = True
      MsgBox("Configurações da grid salva com sucesso!", MsgBoxStyle.Information)
    End If
    Return True
  End Function
  Public Shared Function ConfigurarGridPadrao(ByVal parForm As Form, ByVal parPadrao As DevExpress.XtraEditors.SimpleButton) As Boolean
    ' The current grid is not changed here; the default layout returns only when the form is
    ' rebuilt without a saved file, hence the message.
    If File.Exists(My.Application.Info.DirectoryPath & "\Forms\" & parForm.Name & ".txt") = True Then
      File.Delete(My.Application.Info.DirectoryPath & "\Forms\" & parForm.Name & ".txt")
    End If
    parPadrao.Enabled = False
    MsgBox("Feche a tela e abre-a novamente!", MsgBoxStyle.Information)
    Return True
  End Function
  Public Shared Function CampoInvalido(ByVal parObject As Object, ByVal parInvalido As Boolean)
    If parInvalido = True Then
      ' Late-bound, so any editor with Properties.Appearance works: salmon marks invalid, white
      ' clears it.
      parObject.Properties.Appearance.BackColor = Color.Salmon
    Else
      parObject.Properties.Appearance.BackColor = Color.White
    End If
    Return True
  End Function

  Public Shared Function NomeTabelas() As [String]
    Dim listaTabelas As String = ""
    Dim cnx As New OleDb.OleDbConnection(My.Settings.MecanicaString)
    If cnx.State <> ConnectionState.Open Then
      cnx.Open()
    End If

    ' The "TABLE" restriction filters on TABLE_TYPE, so views and system tables are left out.
    Dim dtb As DataTable = cnx.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "TABLE"})
    Dim n As Integer = dtb.Rows.Count - 1

    If n > -1 Then
      For i As Integer = 0 To dtb.Rows.Count - 1
        ' Each name is followed by "|", so the result ends with a separator, or is empty when
        ' there are no tables.
        listaTabelas &= dtb.Rows(i)("TABLE_NAME").ToString & "|"
      Next
    End If
    cnx.Close()
    Return listaTabelas
  End Function

  Public Shared Function VerificarPasta(ByVal parPasta As [String]) As Boolean
    If Not Directory.Exists(parPasta) Then
      Directory.CreateDirectory(parPasta)
    End If
    Return True
  End Function

  Public Shared Function ExecCmdOnline(ByVal strSQL As String) As Boolean
    Try
      ' Placing the setting in the same batch makes date literals in strSQL read as
      ' day-month-year.
      strSQL = "SET DATEFORMAT dmy " & strSQL
      Dim cnn As Object = New SqlClient.SqlConnection(StringOnline)
      cnn.open()
      Dim cmd As New SqlClient.SqlCommand(strSQL, cnn)
      ' Any exception, whether from connecting or executing, returns False and the error itself is
      ' discarded.
      cmd.ExecuteNonQuery()
      cmd.UpdatedRowSource = UpdateRowSource.Both
      cnn.close()
      Return True
    Catch ex As Exception
      Return False
    End Try
  End Function

  Public Shared Function DataTableOnline(ByVal parCmdSql As String, ByVal ParamArray valores() As Object) As DataTable
    Dim cnn As New SqlConnection(StringOnline)
    parCmdSql = "SET DATEFORMAT dmy " & parCmdSql
    Dim da As New SqlClient.SqlDataAdapter(parCmdSql, cnn)
    ' Values go as @p0, @p1... in the order given.
    For i As Integer = 0 To valores.Length - 1
      da.SelectCommand.Parameters.AddWithValue("@p" & i, valores(i))
    Next
    Dim dt As New DataTable
    Try
      ' Fill opens and closes the connection itself.
      da.Fill(dt)
      ErroConexaoOnline = False
    Catch ex As Exception
      ' On failure the caller gets an empty or partly filled table and must check
      ' ErroConexaoOnline.
      ErroConexaoOnline = True 'Provavelmente o banco de dados está fora do ar
    End Try
    Return dt
  End Function


  Public Shared Function FormatarDocumentoString(ByVal parDocumento As String, ByVal parTipoDocumento As String) As String


    Dim strDocFormat As String = ""
    Select Case parTipoDocumento
      Case "Cnpj"
        ' Example: "12345678000195" becomes "12.345.678/0001-95"; any other length, or a type name
        ' in other casing, returns "".
        If parDocumento.Length = 14 Then
          strDocFormat = parDocumento.Substring(0, 2) & "." & parDocumento.Substring(2, 3) & "." & parDocumento.Substring(5, 3) & "/" & parDocumento.Substring(8, 4) & "-" & parDocumento.Substring(12, 2)
        End If
      Case "Cpf"
        If parDocumento.Length = 11 Then
          ' Example: "12345678901" becomes "123.456.789-01".
          strDocFormat = parDocumento.Substring(0, 3) & "." & parDocumento.Substring(3, 3) & "." & parDocumento.Substring(6, 3) & "-" & parDocumento.Substring(9, 2)
        End If
    End Select
    Return strDocFormat
  End Function

  Public Shared Function CarregarLogo(ByVal parLogo As Object) As Boolean
    ' If parLogo is not a byte array or not a valid image, the exception is swallowed, LogoTipo
    ' keeps its old value and the function returns False by default.
    Try
      Dim bytDocumento As Byte() = CType(parLogo, Byte())
      ' The stream is left open because a Bitmap built from a stream needs it for the Bitmap's
      ' lifetime.
      Dim ms As New MemoryStream(bytDocumento)
      LogoTipo = New Bitmap(ms)
      Return True
    Catch ex As Exception
    End Try
  End Function

  Public Shared Function converteimagem(ByVal Imagem As System.Drawing.Image) As Byte()
    Dim ms As New MemoryStream()
    ' Always re-encodes as JPEG, which is lossy and drops transparency.
    Imagem.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
    Return ms.ToArray()
  End Function

End Class
