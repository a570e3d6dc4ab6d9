' Fills one of ten fixed item panels on a picking form from the "mp_pedidoitem" table in
' dsTabelas, loads each item's photo, and takes scanned product codes. preencher_frame turns a
' 1-based slot number into a zero-based row index and writes that row into the matching fraNN
' panel, lblNN labels, PictureBoxN and wc_linkNN field. It hands the photo link to preview_foto,
' which loads the picture or clears it. The txtProduto KeyPress handler sends each code entered
' with Enter to buscar_produto and reports a failure. It then calls finalizar_picking when the
' scanned-total label text equals the quantity-total label text. dsTabelas must already hold the
' order rows before any slot is filled.
Imports System.Data.SqlClient
Imports DevExpress.Utils.Extensions
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json
Imports Google.Apis.Drive.v3
Imports Google.Apis.Services
Imports Google.Apis.Auth.OAuth2
Imports RestSharp

Partial Public Class frm_MP_Picking
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Slot numbers run from 1 to 10. For example, wn_numero = 3 reads Rows(2) and fills fra03, the
    ''' 03 labels, wc_link03 and PictureBox3. A number above 10 still reads its row, but no Case
    ''' matches, so nothing changes on screen. The function returns True in every case that does not
    ''' throw.
    ''' </summary>
    Function preencher_frame(wn_numero As Integer) As Boolean

        Dim dbRow As DataRow

        ' The table must hold at least wn_numero rows, and wn_numero must be at least 1, or the
        ' row indexer throws before any control is touched.
        dbRow = dsTabelas.Tables("mp_pedidoitem").Rows(wn_numero - 1)
        ' The ten Case blocks repeat the same column-to-control mapping, each with its own
        ' numbered controls. A change to one column or format has to be made in all ten blocks.
        Select Case wn_numero

            Case 1
                fra01.Visible = True
                ' Item returns Object, so this comparison is late-bound. A qtd of 2 gives the
                ' label a gold background, and a qtd of exactly 1 gives it a transparent one. The
                ' text stays black either way, so only the background marks lines that need more
                ' than one unit.
                If dbRow.Item("qtd") <> 1 Then
                    lblqtd01.BackColor = Drawing.Color.Gold
                    lblqtd01.ForeColor = Drawing.Color.Black
                Else
                    lblqtd01.BackColor = Drawing.Color.Transparent
                    lblqtd01.ForeColor = Drawing.Color.Black
                End If

                ' Each column value is converted implicitly to String for the label. A DBNull in
                ' any of these columns would throw here, because DBNull does not convert to
                ' String.
                lblqtd01.Text = dbRow.Item("qtd")
                lbldescricao01.Text = dbRow.Item("descricao_item")
                lblcor01.Text = dbRow.Item("cormp")
                lbltamanho01.Text = dbRow.Item("tamanhonet")
                lblmarca01.Text = dbRow.Item("descricao_marca")
                lblsku01.Text = dbRow.Item("sku")
                ' The "n2" format shows the price with two decimals and group separators for the
                ' current culture. For example, 1234.5 becomes "1,234.50" under an English-US
                ' culture.
                lblpreco01.Text = Format(dbRow.Item("preco"), "n2")
                ' Trim strips padding from fixed-width text before the two values are joined with
                ' one space. For example, "A   " and " B" become "A B".
                lblgenerocategoria01.Text = Trim(dbRow.Item("descricao_genero")) & " " & Trim(dbRow.Item("descricao_categoria"))
                ' Model description and cornet are trimmed the same way and joined with " - ". For
                ' example, "X " and "Y" become "X - Y".
                lbllordanor01.Text = Trim(dbRow.Item("descricao_modelo")) & " - " & Trim(dbRow.Item("cornet"))
                lblEAN01.Text = dbRow.Item("codEAN")
                lblCodbarras01.Text = dbRow.Item("codbarras")
                lblCodproprio01.Text = dbRow.Item("codproprio")
                ' The bipado column is shown as it is in the row. The label shows whatever count
                ' the table holds when the slot is filled.
                lblbipado01.Text = dbRow.Item("bipado")
                ' The raw link is kept in the slot's own field and is also passed on for display,
                ' so the field holds the link even when the picture fails to load.
                wc_link01 = dbRow.Item("linkfoto")
                ' preview_foto gets the same link and this slot's PictureBox. A missing or broken
                ' photo leaves the box empty instead of stopping the fill.
                preview_foto(dbRow.Item("linkfoto"), PictureBox1)


            ' Slot 2 follows slot 1 exactly, using the 02 controls, wc_link02 and PictureBox2.
            Case 2
                fra02.Visible = True
                If dbRow.Item("qtd") <> 1 Then
                    lblqtd02.BackColor = Drawing.Color.Gold
                    lblqtd02.ForeColor = Drawing.Color.Black
                Else
                    lblqtd02.BackColor = Drawing.Color.Transparent
                    lblqtd02.ForeColor = Drawing.Color.Black
                End If
                lblqtd02.Text = dbRow.Item("qtd")
                lbldescricao02.Text = dbRow.Item("descricao_item")
                lblcor02.Text = dbRow.Item("cormp")
                lbltamanho02.Text = dbRow.Item("tamanhonet")
                lblmarca02.Text = dbRow.Item("descricao_marca")
                lblsku02.Text = dbRow.Item("sku")
                lblpreco02.Text = Format(dbRow.Item("preco"), "n2")
                lblgenerocategoria02.Text = Trim(dbRow.Item("descricao_genero")) & " " & Trim(dbRow.Item("descricao_categoria"))
                lbllordanor02.Text = Trim(dbRow.Item("descricao_modelo")) & " - " & Trim(dbRow.Item("cornet"))
                lblEAN02.Text = dbRow.Item("codEAN")
                lblCodbarras02.Text = dbRow.Item("codbarras")
                lblCodproprio02.Text = dbRow.Item("codproprio")
                lblbipado02.Text = dbRow.Item("bipado")
                wc_link02 = dbRow.Item("linkfoto")
                preview_foto(dbRow.Item("linkfoto"), PictureBox2)

            ' Slot 3 reads Rows(2) and writes to the 03 controls.
            Case 3
                fra03.Visible = True
                If dbRow.Item("qtd") <> 1 Then
                    lblqtd03.BackColor = Drawing.Color.Gold
                    lblqtd03.ForeColor = Drawing.Color.Black
                Else
                    lblqtd03.BackColor = Drawing.Color.Transparent
                    lblqtd03.ForeColor = Drawing.Color.Black
                End If
                lblqtd03.Text = dbRow.Item("qtd")
                lbldescricao03.Text = dbRow.Item("descricao_item")
                lblcor03.Text = dbRow.Item("cormp")
                lbltamanho03.Text = dbRow.Item("tamanhonet")
                lblmarca03.Text = dbRow.Item("descricao_marca")
                lblsku03.Text = dbRow.Item("sku")
                lblpreco03.Text = Format(dbRow.Item("preco"), "n2")
                lblgenerocategoria03.Text = Trim(dbRow.Item("descricao_genero")) & " " & Trim(dbRow.Item("descricao_categoria"))
                lbllordanor03.Text = Trim(dbRow.Item("descricao_modelo")) & " - " & Trim(dbRow.Item("cornet"))
                lblEAN03.Text = dbRow.Item("codEAN")
                lblCodbarras03.Text = dbRow.Item("codbarras")
                lblCodproprio03.Text = dbRow.Item("codproprio")
                lblbipado03.Text = dbRow.Item("bipado")
                wc_link03 = dbRow.Item("linkfoto")
                preview_foto(dbRow.Item("linkfoto"), PictureBox3)

            ' Slot 4 reads Rows(3). From here to slot 10 only the control suffix and the
            ' PictureBox number change.
            Case 4
                fra04.Visible = True
                If dbRow.Item("qtd") <> 1 Then
                    lblqtd04.BackColor = Drawing.Color.Gold
                    lblqtd04.ForeColor = Drawing.Color.Black
                Else
                    lblqtd04.BackColor = Drawing.Color.Transparent
                    lblqtd04.ForeColor = Drawing.Color.Black
                End If
                lblqtd04.Text = dbRow.Item("qtd")
                lbldescricao04.Text = dbRow.Item("descricao_item")
                lblcor04.Text = dbRow.Item("cormp")
                lbltamanho04.Text = dbRow.Item("tamanhonet")
                lblmarca04.Text = dbRow.Item("descricao_marca")
                lblsku04.Text = dbRow.Item("sku")
                lblpreco04.Text = Format(dbRow.Item("preco"), "n2")
                lblgenerocategoria04.Text = Trim(dbRow.Item("descricao_genero")) & " " & Trim(dbRow.Item("descricao_categoria"))
                lbllordanor04.Text = Trim(dbRow.Item("descricao_modelo")) & " - " & Trim(dbRow.Item("cornet"))
                lblEAN04.Text = dbRow.Item("codEAN")
                lblCodbarras04.Text = dbRow.Item("codbarras")
                lblCodproprio04.Text = dbRow.Item("codproprio")
                lblbipado04.Text = dbRow.Item("bipado")
                wc_link04 = dbRow.Item("linkfoto")
                preview_foto(dbRow.Item("linkfoto"), PictureBox4)

            Case 5
                fra05.Visible = True
                If dbRow.Item("qtd") <> 1 Then
                    lblqtd05.BackColor = Drawing.Color.Gold
                    lblqtd05.ForeColor = Drawing.Color.Black
                Else
                    lblqtd05.BackColor = Drawing.Color.Transparent
                    lblqtd05.ForeColor = Drawing.Color.Black
                End If
                lblqtd05.Text = dbRow.Item("qtd")
                lbldescricao05.Text = dbRow.Item("descricao_item")
                lblcor05.Text = dbRow.Item("cormp")
                lbltamanho05.Text = dbRow.Item("tamanhonet")
                lblmarca05.Text = dbRow.Item("descricao_marca")
                lblsku05.Text = dbRow.Item("sku")
                lblpreco05.Text = Format(dbRow.Item("preco"), "n2")
                lblgenerocategoria05.Text = Trim(dbRow.Item("descricao_genero")) & " " & Trim(dbRow.Item("descricao_categoria"))
                lbllordanor05.Text = Trim(dbRow.Item("descricao_modelo")) & " - " & Trim(dbRow.Item("cornet"))
                lblEAN05.Text = dbRow.Item("codEAN")
                lblCodbarras05.Text = dbRow.Item("codbarras")
                lblCodproprio05.Text = dbRow.Item("codproprio")
                lblbipado05.Text = dbRow.Item("bipado")
                wc_link05 = dbRow.Item("linkfoto")
                preview_foto(dbRow.Item("linkfoto"), PictureBox5)

            ' Slot 6 reads Rows(5). Its gold highlight and label mapping match the slots above.
            Case 6
                fra06.Visible = True
                If dbRow.Item("qtd") <> 1 Then
                    lblqtd06.BackColor = Drawing.Color.Gold
                    lblqtd06.ForeColor = Drawing.Color.Black
                Else
                    lblqtd06.BackColor = Drawing.Color.Transparent
                    lblqtd06.ForeColor = Drawing.Color.Black
                End If
                lblqtd06.Text = dbRow.Item("qtd")
                lbldescricao06.Text = dbRow.Item("descricao_item")
                lblcor06.Text = dbRow.Item("cormp")
                lbltamanho06.Text = dbRow.Item("tamanhonet")
                lblmarca06.Text = dbRow.Item("descricao_marca")
                lblsku06.Text = dbRow.Item("sku")
                lblpreco06.Text = Format(dbRow.Item("preco"), "n2")
                lblgenerocategoria06.Text = Trim(dbRow.Item("descricao_genero")) & " " & Trim(dbRow.Item("descricao_categoria"))
                lbllordanor06.Text = Trim(dbRow.Item("descricao_modelo")) & " - " & Trim(dbRow.Item("cornet"))
                lblEAN06.Text = dbRow.Item("codEAN")
                lblCodbarras06.Text = dbRow.Item("codbarras")
                lblCodproprio06.Text = dbRow.Item("codproprio")
                lblbipado06.Text = dbRow.Item("bipado")
                wc_link06 = dbRow.Item("linkfoto")
                preview_foto(dbRow.Item("linkfoto"), PictureBox6)

            Case 7
                fra07.Visible = True
                If dbRow.Item("qtd") <> 1 Then
                    lblqtd07.BackColor = Drawing.Color.Gold
                    lblqtd07.ForeColor = Drawing.Color.Black
                Else
                    lblqtd07.BackColor = Drawing.Color.Transparent
                    lblqtd07.ForeColor = Drawing.Color.Black
                End If
                lblqtd07.Text = dbRow.Item("qtd")
                lbldescricao07.Text = dbRow.Item("descricao_item")
                lblcor07.Text = dbRow.Item("cormp")
                lbltamanho07.Text = dbRow.Item("tamanhonet")
                lblmarca07.Text = dbRow.Item("descricao_marca")
                lblsku07.Text = dbRow.Item("sku")
                lblpreco07.Text = Format(dbRow.Item("preco"), "n2")
                lblgenerocategoria07.Text = Trim(dbRow.Item("descricao_genero")) & " " & Trim(dbRow.Item("descricao_categoria"))
                lbllordanor07.Text = Trim(dbRow.Item("descricao_modelo")) & " - " & Trim(dbRow.Item("cornet"))
                lblEAN07.Text = dbRow.Item("codEAN")
                lblCodbarras07.Text = dbRow.Item("codbarras")
                lblCodproprio07.Text = dbRow.Item("codproprio")
                lblbipado07.Text = dbRow.Item("bipado")
                wc_link07 = dbRow.Item("linkfoto")
                preview_foto(dbRow.Item("linkfoto"), PictureBox7)

            ' Slot 8 reads Rows(7) and loads its photo into PictureBox8.
            Case 8
                fra08.Visible = True
                If dbRow.Item("qtd") <> 1 Then
                    lblqtd08.BackColor = Drawing.Color.Gold
                    lblqtd08.ForeColor = Drawing.Color.Black
                Else
                    lblqtd08.BackColor = Drawing.Color.Transparent
                    lblqtd08.ForeColor = Drawing.Color.Black
                End If
                lblqtd08.Text = dbRow.Item("qtd")
                lbldescricao08.Text = dbRow.Item("descricao_item")
                lblcor08.Text = dbRow.Item("cormp")
                lbltamanho08.Text = dbRow.Item("tamanhonet")
                lblmarca08.Text = dbRow.Item("descricao_marca")
                lblsku08.Text = dbRow.Item("sku")
                lblpreco08.Text = Format(dbRow.Item("preco"), "n2")
                lblgenerocategoria08.Text = Trim(dbRow.Item("descricao_genero")) & " " & Trim(dbRow.Item("descricao_categoria"))
                lbllordanor08.Text = Trim(dbRow.Item("descricao_modelo")) & " - " & Trim(dbRow.Item("cornet"))
                lblEAN08.Text = dbRow.Item("codEAN")
                lblCodbarras08.Text = dbRow.Item("codbarras")
                lblCodproprio08.Text = dbRow.Item("codproprio")
                lblbipado08.Text = dbRow.Item("bipado")
                wc_link08 = dbRow.Item("linkfoto")
                preview_foto(dbRow.Item("linkfoto"), PictureBox8)

            Case 9
                fra09.Visible = True
                If dbRow.Item("qtd") <> 1 Then
                    lblqtd09.BackColor = Drawing.Color.Gold
                    lblqtd09.ForeColor = Drawing.Color.Black
                Else
                    lblqtd09.BackColor = Drawing.Color.Transparent
                    lblqtd09.ForeColor = Drawing.Color.Black
                End If
                lblqtd09.Text = dbRow.Item("qtd")
                lbldescricao09.Text = dbRow.Item("descricao_item")
                lblcor09.Text = dbRow.Item("cormp")
                lbltamanho09.Text = dbRow.Item("tamanhonet")
                lblmarca09.Text = dbRow.Item("descricao_marca")
                lblsku09.Text = dbRow.Item("sku")
                lblpreco09.Text = Format(dbRow.Item("preco"), "n2")
                lblgenerocategoria09.Text = Trim(dbRow.Item("descricao_genero")) & " " & Trim(dbRow.Item("descricao_categoria"))
                lbllordanor09.Text = Trim(dbRow.Item("descricao_modelo")) & " - " & Trim(dbRow.Item("cornet"))
                lblEAN09.Text = dbRow.Item("codEAN")
                lblCodbarras09.Text = dbRow.Item("codbarras")
                lblCodproprio09.Text = dbRow.Item("codproprio")
                lblbipado09.Text = dbRow.Item("bipado")
                wc_link09 = dbRow.Item("linkfoto")
                preview_foto(dbRow.Item("linkfoto"), PictureBox9)

            ' Slot 10 is the last panel, so a table with more than ten items has no slot for rows
            ' beyond index 9.
            Case 10
                fra10.Visible = True
                If dbRow.Item("qtd") <> 1 Then
                    lblqtd10.BackColor = Drawing.Color.Gold
                    lblqtd10.ForeColor = Drawing.Color.Black
                Else
                    lblqtd10.BackColor = Drawing.Color.Transparent
                    lblqtd10.ForeColor = Drawing.Color.Black
                End If
                lblqtd10.Text = dbRow.Item("qtd")
                lbldescricao10.Text = dbRow.Item("descricao_item")
                lblcor10.Text = dbRow.Item("cormp")
                lbltamanho10.Text = dbRow.Item("tamanhonet")
                lblmarca10.Text = dbRow.Item("descricao_marca")
                lblsku10.Text = dbRow.Item("sku")
                lblpreco10.Text = Format(dbRow.Item("preco"), "n2")
                lblgenerocategoria10.Text = Trim(dbRow.Item("descricao_genero")) & " " & Trim(dbRow.Item("descricao_categoria"))
                lbllordanor10.Text = Trim(dbRow.Item("descricao_modelo")) & " - " & Trim(dbRow.Item("cornet"))
                lblEAN10.Text = dbRow.Item("codEAN")
                lblCodbarras10.Text = dbRow.Item("codbarras")
                lblCodproprio10.Text = dbRow.Item("codproprio")
                lblbipado10.Text = dbRow.Item("bipado")
                wc_link10 = dbRow.Item("linkfoto")
                preview_foto(dbRow.Item("linkfoto"), PictureBox10)

        End Select

        ' Setting dbRow to Nothing only drops this local reference. The row stays in dsTabelas.
        dbRow = Nothing
        ' Callers cannot tell from the return value whether a slot was filled. Failures show up
        ' only as exceptions raised above.
        Return True

    End Function
    ''' <summary>
    ''' A blank or whitespace-only link clears the picture. The VB Trim function returns an empty
    ''' string for Nothing, so a Nothing link is treated as blank too. Any other link goes to
    ''' ImageLocation and is loaded synchronously, so a slow path or URL holds up the form until it
    ''' finishes or fails. The function returns True on every path.
    ''' </summary>
    Function preview_foto(wc_link As String, wc_picuture As PictureBox) As Boolean
        If Trim(wc_link) = "" Then
            wc_picuture.Image = Nothing
        Else
            Try
                ' ImageLocation accepts a file path or a URL. Load() reads it at once instead of
                ' in the background, so the Catch below gets any error from reading or decoding
                ' the image.
                wc_picuture.ImageLocation = wc_link
                wc_picuture.Load()
            Catch ex As Exception
                ' If the load fails, the old picture is cleared so that a previous item's photo is
                ' not left showing. ImageLocation keeps the link that failed.
                wc_picuture.Image = Nothing
            End Try

        End If

        Return True
    End Function

    ''' <summary>
    ''' Handles every key typed or scanned into the product box. Enter starts the lookup of the code
    ''' entered so far.
    ''' </summary>
    Private Sub txtProduto_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtProduto.KeyPress
        ' Handled takes the result of so_numeros_dev, which gets both the key event and the text
        ' box. When Handled is True, WinForms drops the character from the box.
        e.Handled = so_numeros_dev(e, txtProduto)
        ' Character 13 is Enter, which ends a code entry.
        If e.KeyChar = Convert.ToChar(13) Then
            ' The code is trimmed before the empty check, so input made only of spaces counts as
            ' empty.
            txtProduto.Text = Trim(txtProduto.Text)
            If txtProduto.Text <> "" Then
                ' When buscar_produto returns False, the message says the product is not in the
                ' order or has already been picked.
                If Not buscar_produto(txtProduto.Text) Then
                    erro_comum("Produto não pertence ao pedido ou já foi separado.")
                End If
                ' The box is cleared whether or not the lookup succeeded, so the next code starts
                ' from an empty field.
                txtProduto.Text = ""
            End If
            ' Focus goes back to the product box so the next scan goes straight into it.
            txtProduto.Focus()
            ' This compares label texts as strings, not as numbers. "3" against "3" finishes
            ' picking, but "3" against "03" does not. The check runs on every Enter, even when the
            ' entry was empty.
            If lblbipadotot.Text = lblqtdtot.Text Then finalizar_picking()
        End If
    End Sub
End Class
