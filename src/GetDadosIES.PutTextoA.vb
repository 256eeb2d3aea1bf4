' Records explanatory notes of one annex: a note code picks one of a fixed set of note slots in
' m_AnexoA, and a non-blank text sets that slot's indicator to 1, its Specified flag and its
' comment. Only m_AnexoA is touched, so calls for different codes add up in the same record. A
' later call for the same code overwrites the earlier text.
Partial Public Class GetDadosIES

  ''' <summary>
  ''' Marks one explanatory note as present and stores its text, chosen by the note code in
  ''' KeyDecl. Codes not listed below are ignored and leave the record unchanged. A Nothing
  ''' KeyDecl or Valor throws. The note is stored in m_AnexoA, the annex PutValorA fills.
  ''' </summary>
  Private Function PutTextoA(ByVal KeyDecl As String, ByVal Valor As String) As Boolean
    ' m_AnexoA is only read on a matched, non-blank code, so an unset m_AnexoA throws only in
    ' those cases; unknown codes pass through untouched.
    With m_AnexoA
      ' ToUpper makes matching case-insensitive: "a0501n03" and "A0501N03" both select note 3.
      Select Case KeyDecl.ToUpper
        Case "A0501N01"
          ' Trim is used only for the test, so "   " counts as blank and is skipped, while " texto
          ' " is stored with its spaces. A Nothing Valor throws here, so only for listed codes. A
          ' blank value never clears a note that an earlier call filled.
          If Valor.Trim.Length > 0 Then
            ' The indicator is only ever set to 1 here; nothing in this method resets it to
            ' another value.
            .Q050501Nota1indicador = 1
            ' The Specified flag is set with the indicator so that the indicator is marked as
            ' present; setting the value alone would leave it unflagged.
            .Q050501Nota1indicadorSpecified = True
            .Q050501Nota1comentario = Valor
          End If
        ' Every following case repeats the same three assignments, changing only the note number
        ' in the code and in the field names.
        Case "A0501N02"
          If Valor.Trim.Length > 0 Then
            .Q050502Nota2indicador = 1
            .Q050502Nota2indicadorSpecified = True
            .Q050502Nota2comentario = Valor
          End If
        Case "A0501N03"
          If Valor.Trim.Length > 0 Then
            .Q050503Nota3indicador = 1
            .Q050503Nota3indicadorSpecified = True
            .Q050503Nota3comentario = Valor
          End If
        Case "A0501N05"
          If Valor.Trim.Length > 0 Then
            .Q050505Nota5indicador = 1
            .Q050505Nota5indicadorSpecified = True
            .Q050505Nota5comentario = Valor
          End If
        Case "A0501N06"
          If Valor.Trim.Length > 0 Then
            .Q050506Nota6indicador = 1
            .Q050506Nota6indicadorSpecified = True
            .Q050506Nota6comentario = Valor
          End If
        Case "A0501N08"
          If Valor.Trim.Length > 0 Then
            .Q050508Nota8indicador = 1
            .Q050508Nota8indicadorSpecified = True
            .Q050508Nota8comentario = Valor
          End If
        Case "A0501N09"
          If Valor.Trim.Length > 0 Then
            .Q050509Nota9indicador = 1
            .Q050509Nota9indicadorSpecified = True
            .Q050509Nota9comentario = Valor
          End If
        Case "A0501N10"
          If Valor.Trim.Length > 0 Then
            .Q050510Nota10indicador = 1
            .Q050510Nota10indicadorSpecified = True
            .Q050510Nota10comentario = Valor
          End If
        Case "A0501N11"
          If Valor.Trim.Length > 0 Then
            .Q050511Nota11indicador = 1
            .Q050511Nota11indicadorSpecified = True
            .Q050511Nota11comentario = Valor
          End If
        Case "A0501N12"
          If Valor.Trim.Length > 0 Then
            .Q050512Nota12indicador = 1
            .Q050512Nota12indicadorSpecified = True
            .Q050512Nota12comentario = Valor
          End If
        ' The listed note numbers are not consecutive; a code such as "A0501N04" matches no case
        ' and is ignored.
        Case "A0501N20"
          If Valor.Trim.Length > 0 Then
            .Q050520Nota20indicador = 1
            .Q050520Nota20indicadorSpecified = True
            .Q050520Nota20comentario = Valor
          End If
        Case "A0501N24"
          If Valor.Trim.Length > 0 Then
            .Q050524Nota24indicador = 1
            .Q050524Nota24indicadorSpecified = True
            .Q050524Nota24comentario = Valor
          End If
        Case "A0501N26"
          If Valor.Trim.Length > 0 Then
            .Q050526Nota26indicador = 1
            .Q050526Nota26indicadorSpecified = True
            .Q050526Nota26comentario = Valor
          End If
        Case "A0501N29"
          If Valor.Trim.Length > 0 Then
            .Q050529Nota29indicador = 1
            .Q050529Nota29indicadorSpecified = True
            .Q050529Nota29comentario = Valor
          End If
        Case "A0501N30"
          If Valor.Trim.Length > 0 Then
            .Q050530Nota30indicador = 1
            .Q050530Nota30indicadorSpecified = True
            .Q050530Nota30comentario = Valor
          End If
        Case "A0501N32"
          If Valor.Trim.Length > 0 Then
            .Q050532Nota32indicador = 1
            .Q050532Nota32indicadorSpecified = True
            .Q050532Nota32comentario = Valor
          End If
        Case "A0501N33"
          If Valor.Trim.Length > 0 Then
            .Q050533Nota33indicador = 1
            .Q050533Nota33indicadorSpecified = True
            .Q050533Nota33comentario = Valor
          End If
        Case "A0501N35"
          If Valor.Trim.Length > 0 Then
            .Q050535Nota35indicador = 1
            .Q050535Nota35indicadorSpecified = True
            .Q050535Nota35comentario = Valor
          End If
        Case "A0501N36"
          If Valor.Trim.Length > 0 Then
            .Q050536Nota36indicador = 1
            .Q050536Nota36indicadorSpecified = True
            .Q050536Nota36comentario = Valor
          End If
        Case "A0501N38"
          If Valor.Trim.Length > 0 Then
            .Q050538Nota38indicador = 1
            .Q050538Nota38indicadorSpecified = True
            .Q050538Nota38comentario = Valor
          End If
        Case "A0501N40"
          If Valor.Trim.Length > 0 Then
            .Q050540Nota40indicador = 1
            .Q050540Nota40indicadorSpecified = True
            .Q050540Nota40comentario = Valor
          End If
        Case "A0501N41"
          If Valor.Trim.Length > 0 Then
            .Q050541Nota41indicador = 1
            .Q050541Nota41indicadorSpecified = True
            .Q050541Nota41comentario = Valor
          End If
        Case "A0501N42"
          If Valor.Trim.Length > 0 Then
            .Q050542Nota42indicador = 1
            .Q050542Nota42indicadorSpecified = True
            .Q050542Nota42comentario = Valor
          End If
        ' "A0501N43" is the last recognised code; adding a note means adding a case with its own
        ' indicator, Specified and comment fields on m_AnexoA.
        Case "A0501N43"
          If Valor.Trim.Length > 0 Then
            .Q050543Nota43indicador = 1
            .Q050543Nota43indicadorSpecified = True
            .Q050543Nota43comentario = Valor
          End If
      End Select
    End With
  End Function

End Class
