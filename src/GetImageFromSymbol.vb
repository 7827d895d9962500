''' <summary>
''' Maps a chemical element symbol to a bitmap stored in the project's embedded resources. The
''' single function lowers the input and compares it against a fixed list of symbols, from hydrogen
''' through cn, and returns the matching resource property. Promethium and many heavier elements
''' have no image of their own and share one common resource named ND1. No state is kept between
''' calls. Any symbol outside the list raises an exception instead of returning Nothing.
''' </summary>
Public Module GetImageFromSymbol

    ''' <summary>
    ''' Retorna imagem de um elemento a partir de seu símbolo químico
    ''' </summary>
    ''' <param name="symbol">Símbolo químico</param>
    ''' <returns>Image que corresponde ao símbolo químico fornecido; ApplicationException caso o 
    ''' símbolo químico não possa ser encontrado nos recursos.</returns>
    Function GetImage(symbol As String) As Bitmap
        ' Matching ignores case because only the lowered input is compared, so "Fe", "FE" and "fe"
        ' all reach the same case. Lowering follows the current culture. The input is not trimmed,
        ' so " Fe" falls through to Case Else. A Nothing symbol fails on the ToLower call before
        ' any case is tried.
        Select Case symbol.ToLower
            Case "h" : Return My.Resources.H
            Case "he" : Return My.Resources.He
            Case "li" : Return My.Resources.Li
            Case "be" : Return My.Resources.Be
            Case "b" : Return My.Resources.B
            Case "c" : Return My.Resources.C
            Case "n" : Return My.Resources.N
            Case "o" : Return My.Resources.O
            Case "f" : Return My.Resources.F
            Case "ne" : Return My.Resources.Ne
            Case "na" : Return My.Resources.Na
            Case "mg" : Return My.Resources.Mg
            Case "al" : Return My.Resources.Al
            Case "si" : Return My.Resources.Si
            Case "p" : Return My.Resources.P
            Case "s" : Return My.Resources.S
            Case "cl" : Return My.Resources.Cl
            Case "ar" : Return My.Resources.Ar
            Case "k" : Return My.Resources.K
            Case "ca" : Return My.Resources.Ca
            Case "sc" : Return My.Resources.Sc
            Case "ti" : Return My.Resources.Ti
            Case "v" : Return My.Resources.V
            Case "cr" : Return My.Resources.Cr
            Case "mn" : Return My.Resources.Mn
            Case "fe" : Return My.Resources.Fe
            Case "co" : Return My.Resources.Co
            Case "ni" : Return My.Resources.Ni
            Case "cu" : Return My.Resources.Cu
            Case "zn" : Return My.Resources.Zn
            Case "ga" : Return My.Resources.Ga
            Case "ge" : Return My.Resources.Ge
            ' The resource property is named _As because As is a Visual Basic keyword; the key
            ' being compared is still the plain lowered text "as".
            Case "as" : Return My.Resources._As
            Case "se" : Return My.Resources.Se
            Case "br" : Return My.Resources.Br
            Case "kr" : Return My.Resources.Kr
            Case "rb" : Return My.Resources.Rb
            Case "sr" : Return My.Resources.Sr
            Case "y" : Return My.Resources.Y
            Case "zr" : Return My.Resources.Zr
            Case "nb" : Return My.Resources.Nb
            Case "mo" : Return My.Resources.Mo
            Case "tc" : Return My.Resources.Tc
            Case "ru" : Return My.Resources.Ru
            Case "rh" : Return My.Resources.Rh
            Case "pd" : Return My.Resources.Pd
            Case "ag" : Return My.Resources.Ag
            Case "cd" : Return My.Resources.Cd
            ' As with arsenic, In is a Visual Basic keyword, so the resource property carries a
            ' leading underscore while the matched key stays "in".
            Case "in" : Return My.Resources._In
            Case "sn" : Return My.Resources.Sn
            Case "sb" : Return My.Resources.Sb
            Case "te" : Return My.Resources.Te
            Case "i" : Return My.Resources.I
            Case "xe" : Return My.Resources.Xe
            Case "cs" : Return My.Resources.Cs
            Case "ba" : Return My.Resources.Ba
            Case "la" : Return My.Resources.La
            Case "ce" : Return My.Resources.Ce
            Case "pr" : Return My.Resources.Pr
            Case "nd" : Return My.Resources.Nd
            ' Promethium does not get a resource of its own. It returns the shared ND1 bitmap used
            ' by the symbols further down that lack a dedicated image, not the Nd image of the
            ' line above.
            Case "pm" : Return My.Resources.ND1
            Case "sm" : Return My.Resources.Sm
            Case "eu" : Return My.Resources.Eu
            Case "gd" : Return My.Resources.Gd
            Case "tb" : Return My.Resources.Tb
            Case "dy" : Return My.Resources.Dy
            Case "ho" : Return My.Resources.Ho
            Case "er" : Return My.Resources.Er
            Case "tm" : Return My.Resources.Tm
            Case "yb" : Return My.Resources.Yb
            Case "lu" : Return My.Resources.Lu
            Case "hf" : Return My.Resources.Hf
            Case "ta" : Return My.Resources.Ta
            Case "w" : Return My.Resources.W
            Case "re" : Return My.Resources.Re
            Case "os" : Return My.Resources.Os
            Case "ir" : Return My.Resources.Ir
            Case "pt" : Return My.Resources.Pt
            Case "au" : Return My.Resources.Au
            Case "hg" : Return My.Resources.Hg
            Case "tl" : Return My.Resources.Tl
            Case "pb" : Return My.Resources.Pb
            Case "bi" : Return My.Resources.Bi
            ' From polonium through protactinium, each symbol returns the same ND1 bitmap, so a
            ' caller cannot tell these elements apart by their image.
            Case "po" : Return My.Resources.ND1
            Case "at" : Return My.Resources.ND1
            Case "rn" : Return My.Resources.ND1
            Case "fr" : Return My.Resources.ND1
            Case "ra" : Return My.Resources.ND1
            Case "ac" : Return My.Resources.ND1
            Case "th" : Return My.Resources.ND1
            Case "pa" : Return My.Resources.ND1
            ' Uranium through curium each have their own resource, which breaks the run of ND1
            ' entries on both sides.
            Case "u" : Return My.Resources.U
            Case "np" : Return My.Resources.Np
            Case "pu" : Return My.Resources.Pu
            Case "am" : Return My.Resources.Am
            Case "cm" : Return My.Resources.Cm
            ' From berkelium to the end of the list, each symbol again maps to the shared ND1
            ' resource.
            Case "bk" : Return My.Resources.ND1
            Case "cf" : Return My.Resources.ND1
            Case "es" : Return My.Resources.ND1
            Case "fm" : Return My.Resources.ND1
            Case "md" : Return My.Resources.ND1
            Case "no" : Return My.Resources.ND1
            Case "lr" : Return My.Resources.ND1
            Case "rf" : Return My.Resources.ND1
            Case "db" : Return My.Resources.ND1
            Case "sg" : Return My.Resources.ND1
            Case "bh" : Return My.Resources.ND1
            Case "hs" : Return My.Resources.ND1
            Case "mt" : Return My.Resources.ND1
            Case "ds" : Return My.Resources.ND1
            Case "rg" : Return My.Resources.ND1
            Case "cn" : Return My.Resources.ND1
            Case Else
                ' Any other input, including an empty string, ends up here. The message repeats
                ' the caller's original text rather than the lowered form, so "Xx" produces "Xx
                ' não é um elemento válido.".
                Throw New ApplicationException(symbol & " não é um elemento válido.")
        End Select
    End Function

End Module
