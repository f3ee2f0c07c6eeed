''' <summary>
''' Shows all twelve forms of every selected item (the lists chosen and list 0), each beside its
''' case, in singular and plural columns. The forms come from StemEnd, whose quest(0) may hold RTF
''' colour codes for the endings, so the text is built as RTF.
''' </summary>
Friend Class ReviewSelect

    Protected Overrides Function ItemsRtf() As String
        Dim L, W, D, X As Short
        Dim nom, rtf As String
        ' Rebuilt at every showing, as the selection may have changed since the last.
        WordSelInit()
        rtf = "\fs28\cf9 " & highheader & "\line\b0\fs20\cf1 Items selected :  " & wordsel(0) & "\par "
        ' Left aligned from here, with tab stops (in twips) for the singular and plural columns.
        rtf = rtf & "\pard\ql\tx1800\tx4600\f0 "
        For L = 1 To wordsel(0)
            W = wordsel(L)
            ' The first character of the declension code is the row of ending(), as in
            ' ItemsSelected.
            D = CShort(Strings.Left(word(W, 2), 1))
            StemEnd(D, W, 0, 0, 0)
            nom = quest(0)
            StemEnd(D, W, 3, 0, 0)
            rtf = rtf & "\par\b\fs24\cf9 " & nom & "\cf9 ,  " & quest(0) & "\cf1    (" & ConvertDecl(word(W, 2)) & ")\b0\fs20\par "
            rtf = rtf & "\i\cf15\tab Singular\tab Plural\i0\par "
            ' X 0-5 are the singular cases and X + 6 the same cases plural.
            For X = 0 To 5
                rtf = rtf & "\cf1 " & Cases(X)
                StemEnd(D, W, X, 0, 0)
                rtf = rtf & "\tab\cf11 " & quest(0)
                StemEnd(D, W, X + 6, 0, 0)
                ' The colour is set back before each tab, which Mono's RichTextBox needs to draw the
                ' row without repeating an ending.
                rtf = rtf & "\cf1\tab\cf11 " & quest(0) & "\par "
            Next X
        Next L
        Return rtf
    End Function
End Class
