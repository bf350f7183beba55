Imports BasicTools
Imports BasicTools.BasicControls
Imports HexTools

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Text_Game
    Inherits HexUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim HexListBoxItem1 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem2 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem3 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem4 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem5 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem6 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem7 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem8 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem9 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem10 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem11 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem12 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem13 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem14 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem15 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem16 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem17 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem18 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem19 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem20 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem21 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem22 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem23 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem24 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem25 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem26 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem27 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem28 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem29 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem30 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem31 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem32 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem33 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem34 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem35 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem36 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem37 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem38 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem39 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem40 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem41 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem42 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem43 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem44 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem45 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem46 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem47 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem48 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem49 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem50 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem51 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem52 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem53 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem54 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem55 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem56 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem57 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem58 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem59 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem60 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem61 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem62 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem63 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem64 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem65 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem66 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem67 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem68 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem69 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem70 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem71 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem72 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem73 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem74 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem75 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem76 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem77 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem78 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem79 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem80 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem81 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem82 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem83 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem84 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem85 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem86 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem87 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem88 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem89 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem90 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem91 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem92 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem93 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem94 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem95 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem96 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem97 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem98 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem99 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem100 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem101 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem102 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem103 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem104 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem105 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem106 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem107 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem108 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem109 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem110 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem111 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem112 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem113 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem114 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem115 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem116 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem117 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem118 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem119 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem120 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem121 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem122 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem123 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem124 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem125 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem126 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem127 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem128 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem129 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem130 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem131 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem132 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem133 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem134 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem135 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem136 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem137 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem138 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem139 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem140 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem141 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem142 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem143 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem144 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem145 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem146 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem147 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem148 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem149 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem150 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem151 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem152 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem153 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem154 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem155 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem156 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem157 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem158 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem159 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem160 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem161 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem162 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem163 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem164 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem165 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem166 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem167 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem168 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem169 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem170 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem171 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem172 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem173 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem174 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem175 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem176 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem177 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem178 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem179 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem180 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem181 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem182 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem183 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem184 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem185 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem186 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem187 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem188 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem189 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem190 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem191 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem192 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem193 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem194 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem195 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem196 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem197 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem198 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem199 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem200 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem201 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem202 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem203 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem204 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem205 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem206 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem207 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem208 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem209 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem210 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem211 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem212 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem213 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem214 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem215 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem216 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem217 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem218 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem219 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem220 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem221 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem222 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem223 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem224 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem225 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem226 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem227 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem228 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem229 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem230 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem231 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem232 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem233 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem234 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem235 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem236 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem237 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem238 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem239 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem240 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem241 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem242 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem243 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem244 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem245 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem246 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem247 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem248 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem249 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem250 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem251 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem252 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem253 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem254 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem255 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem256 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem257 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem258 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem259 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem260 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem261 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem262 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem263 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem264 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem265 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem266 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem267 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem268 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem269 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem270 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem271 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem272 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem273 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem274 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem275 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem276 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem277 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem278 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem279 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem280 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem281 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem282 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem283 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem284 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem285 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem286 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem287 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem288 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem289 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem290 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem291 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem292 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem293 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem294 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem295 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem296 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem297 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem298 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem299 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem300 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem301 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem302 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem303 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem304 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem305 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem306 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem307 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem308 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem309 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem310 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem311 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem312 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem313 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem314 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem315 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem316 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem317 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem318 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem319 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem320 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem321 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem322 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem323 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem324 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem325 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem326 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem327 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem328 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem329 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem330 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem331 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem332 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem333 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem334 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem335 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem336 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem337 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem338 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem339 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem340 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem341 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem342 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem343 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem344 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem345 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem346 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem347 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem348 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem349 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem350 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem351 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem352 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem353 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem354 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem355 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem356 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem357 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem358 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem359 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem360 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem361 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem362 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem363 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem364 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem365 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Dim HexListBoxItem366 As HexTools.HexListBoxItem = New HexTools.HexListBoxItem()
        Me.BasicListBoxAssociate1 = New BasicTools.BasicControls.BasicListBoxAssociate()
        Me.MessageBox = New HexTools.HexMessageBox()
        Me.HexListBox1 = New HexTools.HexListBox()
        Me.BasicListBoxAssociate1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BasicListBoxAssociate1
        '
        Me.BasicListBoxAssociate1.Controls.Add(Me.MessageBox)
        Me.BasicListBoxAssociate1.ListBox = Me.HexListBox1
        Me.BasicListBoxAssociate1.Location = New System.Drawing.Point(255, 30)
        Me.BasicListBoxAssociate1.Name = "BasicListBoxAssociate1"
        Me.BasicListBoxAssociate1.Size = New System.Drawing.Size(518, 537)
        Me.BasicListBoxAssociate1.TabIndex = 19
        Me.BasicListBoxAssociate1.TabStop = False
        Me.BasicListBoxAssociate1.Text = "HexListBox1"
        '
        'MessageBox
        '
        Me.MessageBox.AutoSize = True
        Me.MessageBox.Location = New System.Drawing.Point(6, 21)
        Me.MessageBox.MinimumSize = New System.Drawing.Size(250, 125)
        Me.MessageBox.Name = "MessageBox"
        Me.MessageBox.Size = New System.Drawing.Size(316, 267)
        Me.MessageBox.TabIndex = 0
        '
        'HexListBox1
        '
        Me.HexListBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.HexListBox1.FormatString = "X2"
        Me.HexListBox1.FormattingEnabled = True
        Me.HexListBox1.IndexDisplay = True
        HexListBoxItem1.Text = "Index00"
        HexListBoxItem2.Text = "Index01"
        HexListBoxItem3.Text = "Index02"
        HexListBoxItem4.Text = "Index03"
        HexListBoxItem5.Text = "Index04"
        HexListBoxItem6.Text = "Index05"
        HexListBoxItem7.Text = "Index06"
        HexListBoxItem8.Text = "Index07"
        HexListBoxItem9.Text = "Index08"
        HexListBoxItem10.Text = "Index09"
        HexListBoxItem11.Text = "Index10"
        HexListBoxItem12.Text = "Index11"
        HexListBoxItem13.Text = "Index12"
        HexListBoxItem14.Text = "Index13"
        HexListBoxItem15.Text = "Index14"
        HexListBoxItem16.Text = "Index15"
        HexListBoxItem17.Text = "Index16"
        HexListBoxItem18.Text = "Index17"
        HexListBoxItem19.Text = "Index18"
        HexListBoxItem20.Text = "Index19"
        HexListBoxItem21.Text = "Index20"
        HexListBoxItem22.Text = "Index21"
        HexListBoxItem23.Text = "Index22"
        HexListBoxItem24.Text = "Index23"
        HexListBoxItem25.Text = "Index24"
        HexListBoxItem26.Text = "Index25"
        HexListBoxItem27.Text = "Index26"
        HexListBoxItem28.Text = "Index27"
        HexListBoxItem29.Text = "Index28"
        HexListBoxItem30.Text = "Index29"
        HexListBoxItem31.Text = "Index30"
        HexListBoxItem32.Text = "Index31"
        HexListBoxItem33.Text = "Index32"
        HexListBoxItem34.Text = "Index33"
        HexListBoxItem35.Text = "Index34"
        HexListBoxItem36.Text = "Index35"
        HexListBoxItem37.Text = "Index36"
        HexListBoxItem38.Text = "Index37"
        HexListBoxItem39.Text = "Index38"
        HexListBoxItem40.Text = "Index39"
        HexListBoxItem41.Text = "Index40"
        HexListBoxItem42.Text = "Index41"
        HexListBoxItem43.Text = "Index42"
        HexListBoxItem44.Text = "Index43"
        HexListBoxItem45.Text = "Index44"
        HexListBoxItem46.Text = "Index45"
        HexListBoxItem47.Text = "Index46"
        HexListBoxItem48.Text = "Index47"
        HexListBoxItem49.Text = "Index48"
        HexListBoxItem50.Text = "Index49"
        HexListBoxItem51.Text = "Index50"
        HexListBoxItem52.Text = "Index51"
        HexListBoxItem53.Text = "Index52"
        HexListBoxItem54.Text = "Index53"
        HexListBoxItem55.Text = "Index54"
        HexListBoxItem56.Text = "Index55"
        HexListBoxItem57.Text = "Index56"
        HexListBoxItem58.Text = "Index57"
        HexListBoxItem59.Text = "Index58"
        HexListBoxItem60.Text = "Index59"
        HexListBoxItem61.Text = "Index60"
        HexListBoxItem62.Text = "Index61"
        HexListBoxItem63.Text = "Index62"
        HexListBoxItem64.Text = "Index63"
        HexListBoxItem65.Text = "Index64"
        HexListBoxItem66.Text = "Index65"
        HexListBoxItem67.Text = "Index66"
        HexListBoxItem68.Text = "Index67"
        HexListBoxItem69.Text = "Index68"
        HexListBoxItem70.Text = "Index69"
        HexListBoxItem71.Text = "Index70"
        HexListBoxItem72.Text = "Index71"
        HexListBoxItem73.Text = "Index72"
        HexListBoxItem74.Text = "Index73"
        HexListBoxItem75.Text = "Index74"
        HexListBoxItem76.Text = "Index75"
        HexListBoxItem77.Text = "Index76"
        HexListBoxItem78.Text = "Index77"
        HexListBoxItem79.Text = "Index78"
        HexListBoxItem80.Text = "Index79"
        HexListBoxItem81.Text = "Index80"
        HexListBoxItem82.Text = "Index81"
        HexListBoxItem83.Text = "Index82"
        HexListBoxItem84.Text = "Index83"
        HexListBoxItem85.Text = "Index84"
        HexListBoxItem86.Text = "Index85"
        HexListBoxItem87.Text = "Index86"
        HexListBoxItem88.Text = "Index87"
        HexListBoxItem89.Text = "Index88"
        HexListBoxItem90.Text = "Index89"
        HexListBoxItem91.Text = "Index90"
        HexListBoxItem92.Text = "Index91"
        HexListBoxItem93.Text = "Index92"
        HexListBoxItem94.Text = "Index93"
        HexListBoxItem95.Text = "Index94"
        HexListBoxItem96.Text = "Index95"
        HexListBoxItem97.Text = "Index96"
        HexListBoxItem98.Text = "Index97"
        HexListBoxItem99.Text = "Index98"
        HexListBoxItem100.Text = "Index99"
        HexListBoxItem101.Text = "Index100"
        HexListBoxItem102.Text = "Index101"
        HexListBoxItem103.Text = "Index102"
        HexListBoxItem104.Text = "Index103"
        HexListBoxItem105.Text = "Index104"
        HexListBoxItem106.Text = "Index105"
        HexListBoxItem107.Text = "Index106"
        HexListBoxItem108.Text = "Index107"
        HexListBoxItem109.Text = "Index108"
        HexListBoxItem110.Text = "Index109"
        HexListBoxItem111.Text = "Index110"
        HexListBoxItem112.Text = "Index111"
        HexListBoxItem113.Text = "Index112"
        HexListBoxItem114.Text = "Index113"
        HexListBoxItem115.Text = "Index114"
        HexListBoxItem116.Text = "Index115"
        HexListBoxItem117.Text = "Index116"
        HexListBoxItem118.Text = "Index117"
        HexListBoxItem119.Text = "Index118"
        HexListBoxItem120.Text = "Index119"
        HexListBoxItem121.Text = "Index120"
        HexListBoxItem122.Text = "Index121"
        HexListBoxItem123.Text = "Index122"
        HexListBoxItem124.Text = "Index123"
        HexListBoxItem125.Text = "Index124"
        HexListBoxItem126.Text = "Index125"
        HexListBoxItem127.Text = "Index126"
        HexListBoxItem128.Text = "Index127"
        HexListBoxItem129.Text = "Index128"
        HexListBoxItem130.Text = "Index129"
        HexListBoxItem131.Text = "Index130"
        HexListBoxItem132.Text = "Index131"
        HexListBoxItem133.Text = "Index132"
        HexListBoxItem134.Text = "Index133"
        HexListBoxItem135.Text = "Index134"
        HexListBoxItem136.Text = "Index135"
        HexListBoxItem137.Text = "Index136"
        HexListBoxItem138.Text = "Index137"
        HexListBoxItem139.Text = "Index138"
        HexListBoxItem140.Text = "Index139"
        HexListBoxItem141.Text = "Index140"
        HexListBoxItem142.Text = "Index141"
        HexListBoxItem143.Text = "Index142"
        HexListBoxItem144.Text = "Index143"
        HexListBoxItem145.Text = "Index144"
        HexListBoxItem146.Text = "Index145"
        HexListBoxItem147.Text = "Index146"
        HexListBoxItem148.Text = "Index147"
        HexListBoxItem149.Text = "Index148"
        HexListBoxItem150.Text = "Index149"
        HexListBoxItem151.Text = "Index150"
        HexListBoxItem152.Text = "Index151"
        HexListBoxItem153.Text = "Index152"
        HexListBoxItem154.Text = "Index153"
        HexListBoxItem155.Text = "Index154"
        HexListBoxItem156.Text = "Index155"
        HexListBoxItem157.Text = "Index156"
        HexListBoxItem158.Text = "Index157"
        HexListBoxItem159.Text = "Index158"
        HexListBoxItem160.Text = "Index159"
        HexListBoxItem161.Text = "Index160"
        HexListBoxItem162.Text = "Index161"
        HexListBoxItem163.Text = "Index162"
        HexListBoxItem164.Text = "Index163"
        HexListBoxItem165.Text = "Index164"
        HexListBoxItem166.Text = "Index165"
        HexListBoxItem167.Text = "Index166"
        HexListBoxItem168.Text = "Index167"
        HexListBoxItem169.Text = "Index168"
        HexListBoxItem170.Text = "Index169"
        HexListBoxItem171.Text = "Index170"
        HexListBoxItem172.Text = "Index171"
        HexListBoxItem173.Text = "Index172"
        HexListBoxItem174.Text = "Index173"
        HexListBoxItem175.Text = "Index174"
        HexListBoxItem176.Text = "Index175"
        HexListBoxItem177.Text = "Index176"
        HexListBoxItem178.Text = "Index177"
        HexListBoxItem179.Text = "Index178"
        HexListBoxItem180.Text = "Index179"
        HexListBoxItem181.Text = "Index180"
        HexListBoxItem182.Text = "Index181"
        HexListBoxItem183.Text = "Index182"
        HexListBoxItem184.Text = "Index183"
        HexListBoxItem185.Text = "Index184"
        HexListBoxItem186.Text = "Index185"
        HexListBoxItem187.Text = "Index186"
        HexListBoxItem188.Text = "Index187"
        HexListBoxItem189.Text = "Index188"
        HexListBoxItem190.Text = "Index189"
        HexListBoxItem191.Text = "Index190"
        HexListBoxItem192.Text = "Index191"
        HexListBoxItem193.Text = "Index192"
        HexListBoxItem194.Text = "Index193"
        HexListBoxItem195.Text = "Index194"
        HexListBoxItem196.Text = "Index195"
        HexListBoxItem197.Text = "Index196"
        HexListBoxItem198.Text = "Index197"
        HexListBoxItem199.Text = "Index198"
        HexListBoxItem200.Text = "Index199"
        HexListBoxItem201.Text = "Index200"
        HexListBoxItem202.Text = "Index201"
        HexListBoxItem203.Text = "Index202"
        HexListBoxItem204.Text = "Index203"
        HexListBoxItem205.Text = "Index204"
        HexListBoxItem206.Text = "Index205"
        HexListBoxItem207.Text = "Index206"
        HexListBoxItem208.Text = "Index207"
        HexListBoxItem209.Text = "Index208"
        HexListBoxItem210.Text = "Index209"
        HexListBoxItem211.Text = "Index210"
        HexListBoxItem212.Text = "Index211"
        HexListBoxItem213.Text = "Index212"
        HexListBoxItem214.Text = "Index213"
        HexListBoxItem215.Text = "Index214"
        HexListBoxItem216.Text = "Index215"
        HexListBoxItem217.Text = "Index216"
        HexListBoxItem218.Text = "Index217"
        HexListBoxItem219.Text = "Index218"
        HexListBoxItem220.Text = "Index219"
        HexListBoxItem221.Text = "Index220"
        HexListBoxItem222.Text = "Index221"
        HexListBoxItem223.Text = "Index222"
        HexListBoxItem224.Text = "Index223"
        HexListBoxItem225.Text = "Index224"
        HexListBoxItem226.Text = "Index225"
        HexListBoxItem227.Text = "Index226"
        HexListBoxItem228.Text = "Index227"
        HexListBoxItem229.Text = "Index228"
        HexListBoxItem230.Text = "Index229"
        HexListBoxItem231.Text = "Index230"
        HexListBoxItem232.Text = "Index231"
        HexListBoxItem233.Text = "Index232"
        HexListBoxItem234.Text = "Index233"
        HexListBoxItem235.Text = "Index234"
        HexListBoxItem236.Text = "Index235"
        HexListBoxItem237.Text = "Index236"
        HexListBoxItem238.Text = "Index237"
        HexListBoxItem239.Text = "Index238"
        HexListBoxItem240.Text = "Index239"
        HexListBoxItem241.Text = "Index240"
        HexListBoxItem242.Text = "Index241"
        HexListBoxItem243.Text = "Index242"
        HexListBoxItem244.Text = "Index243"
        HexListBoxItem245.Text = "Index244"
        HexListBoxItem246.Text = "Index245"
        HexListBoxItem247.Text = "Index246"
        HexListBoxItem248.Text = "Index247"
        HexListBoxItem249.Text = "Index248"
        HexListBoxItem250.Text = "Index249"
        HexListBoxItem251.Text = "Index250"
        HexListBoxItem252.Text = "Index251"
        HexListBoxItem253.Text = "Index252"
        HexListBoxItem254.Text = "Index253"
        HexListBoxItem255.Text = "Index254"
        HexListBoxItem256.Text = "Index255"
        HexListBoxItem257.Text = "Index256"
        HexListBoxItem258.Text = "Index257"
        HexListBoxItem259.Text = "Index258"
        HexListBoxItem260.Text = "Index259"
        HexListBoxItem261.Text = "Index260"
        HexListBoxItem262.Text = "Index261"
        HexListBoxItem263.Text = "Index262"
        HexListBoxItem264.Text = "Index263"
        HexListBoxItem265.Text = "Index264"
        HexListBoxItem266.Text = "Index265"
        HexListBoxItem267.Text = "Index266"
        HexListBoxItem268.Text = "Index267"
        HexListBoxItem269.Text = "Index268"
        HexListBoxItem270.Text = "Index269"
        HexListBoxItem271.Text = "Index270"
        HexListBoxItem272.Text = "Index271"
        HexListBoxItem273.Text = "Index272"
        HexListBoxItem274.Text = "Index273"
        HexListBoxItem275.Text = "Index274"
        HexListBoxItem276.Text = "Index275"
        HexListBoxItem277.Text = "Index276"
        HexListBoxItem278.Text = "Index277"
        HexListBoxItem279.Text = "Index278"
        HexListBoxItem280.Text = "Index279"
        HexListBoxItem281.Text = "Index280"
        HexListBoxItem282.Text = "Index281"
        HexListBoxItem283.Text = "Index282"
        HexListBoxItem284.Text = "Index283"
        HexListBoxItem285.Text = "Index284"
        HexListBoxItem286.Text = "Index285"
        HexListBoxItem287.Text = "Index286"
        HexListBoxItem288.Text = "Index287"
        HexListBoxItem289.Text = "Index288"
        HexListBoxItem290.Text = "Index289"
        HexListBoxItem291.Text = "Index290"
        HexListBoxItem292.Text = "Index291"
        HexListBoxItem293.Text = "Index292"
        HexListBoxItem294.Text = "Index293"
        HexListBoxItem295.Text = "Index294"
        HexListBoxItem296.Text = "Index295"
        HexListBoxItem297.Text = "Index296"
        HexListBoxItem298.Text = "Index297"
        HexListBoxItem299.Text = "Index298"
        HexListBoxItem300.Text = "Index299"
        HexListBoxItem301.Text = "Index300"
        HexListBoxItem302.Text = "Index301"
        HexListBoxItem303.Text = "Index302"
        HexListBoxItem304.Text = "Index303"
        HexListBoxItem305.Text = "Index304"
        HexListBoxItem306.Text = "Index305"
        HexListBoxItem307.Text = "Index306"
        HexListBoxItem308.Text = "Index307"
        HexListBoxItem309.Text = "Index308"
        HexListBoxItem310.Text = "Index309"
        HexListBoxItem311.Text = "Index310"
        HexListBoxItem312.Text = "Index311"
        HexListBoxItem313.Text = "Index312"
        HexListBoxItem314.Text = "Index313"
        HexListBoxItem315.Text = "Index314"
        HexListBoxItem316.Text = "Index315"
        HexListBoxItem317.Text = "Index316"
        HexListBoxItem318.Text = "Index317"
        HexListBoxItem319.Text = "Index318"
        HexListBoxItem320.Text = "Index319"
        HexListBoxItem321.Text = "Index320"
        HexListBoxItem322.Text = "Index321"
        HexListBoxItem323.Text = "Index322"
        HexListBoxItem324.Text = "Index323"
        HexListBoxItem325.Text = "Index324"
        HexListBoxItem326.Text = "Index325"
        HexListBoxItem327.Text = "Index326"
        HexListBoxItem328.Text = "Index327"
        HexListBoxItem329.Text = "Index328"
        HexListBoxItem330.Text = "Index329"
        HexListBoxItem331.Text = "Index330"
        HexListBoxItem332.Text = "Index331"
        HexListBoxItem333.Text = "Index332"
        HexListBoxItem334.Text = "Index333"
        HexListBoxItem335.Text = "Index334"
        HexListBoxItem336.Text = "Index335"
        HexListBoxItem337.Text = "Index336"
        HexListBoxItem338.Text = "Index337"
        HexListBoxItem339.Text = "Index338"
        HexListBoxItem340.Text = "Index339"
        HexListBoxItem341.Text = "Index340"
        HexListBoxItem342.Text = "Index341"
        HexListBoxItem343.Text = "Index342"
        HexListBoxItem344.Text = "Index343"
        HexListBoxItem345.Text = "Index344"
        HexListBoxItem346.Text = "Index345"
        HexListBoxItem347.Text = "Index346"
        HexListBoxItem348.Text = "Index347"
        HexListBoxItem349.Text = "Index348"
        HexListBoxItem350.Text = "Index349"
        HexListBoxItem351.Text = "Index350"
        HexListBoxItem352.Text = "Index351"
        HexListBoxItem353.Text = "Index352"
        HexListBoxItem354.Text = "Index353"
        HexListBoxItem355.Text = "Index354"
        HexListBoxItem356.Text = "Index355"
        HexListBoxItem357.Text = "Index356"
        HexListBoxItem358.Text = "Index357"
        HexListBoxItem359.Text = "Index358"
        HexListBoxItem360.Text = "Index359"
        HexListBoxItem361.Text = "Index360"
        HexListBoxItem362.Text = "Index361"
        HexListBoxItem363.Text = "Index362"
        HexListBoxItem364.Text = "Index363"
        HexListBoxItem365.Text = "Index364"
        HexListBoxItem366.Text = "Index365"
        Me.HexListBox1.Items.Add(HexListBoxItem1)
        Me.HexListBox1.Items.Add(HexListBoxItem2)
        Me.HexListBox1.Items.Add(HexListBoxItem3)
        Me.HexListBox1.Items.Add(HexListBoxItem4)
        Me.HexListBox1.Items.Add(HexListBoxItem5)
        Me.HexListBox1.Items.Add(HexListBoxItem6)
        Me.HexListBox1.Items.Add(HexListBoxItem7)
        Me.HexListBox1.Items.Add(HexListBoxItem8)
        Me.HexListBox1.Items.Add(HexListBoxItem9)
        Me.HexListBox1.Items.Add(HexListBoxItem10)
        Me.HexListBox1.Items.Add(HexListBoxItem11)
        Me.HexListBox1.Items.Add(HexListBoxItem12)
        Me.HexListBox1.Items.Add(HexListBoxItem13)
        Me.HexListBox1.Items.Add(HexListBoxItem14)
        Me.HexListBox1.Items.Add(HexListBoxItem15)
        Me.HexListBox1.Items.Add(HexListBoxItem16)
        Me.HexListBox1.Items.Add(HexListBoxItem17)
        Me.HexListBox1.Items.Add(HexListBoxItem18)
        Me.HexListBox1.Items.Add(HexListBoxItem19)
        Me.HexListBox1.Items.Add(HexListBoxItem20)
        Me.HexListBox1.Items.Add(HexListBoxItem21)
        Me.HexListBox1.Items.Add(HexListBoxItem22)
        Me.HexListBox1.Items.Add(HexListBoxItem23)
        Me.HexListBox1.Items.Add(HexListBoxItem24)
        Me.HexListBox1.Items.Add(HexListBoxItem25)
        Me.HexListBox1.Items.Add(HexListBoxItem26)
        Me.HexListBox1.Items.Add(HexListBoxItem27)
        Me.HexListBox1.Items.Add(HexListBoxItem28)
        Me.HexListBox1.Items.Add(HexListBoxItem29)
        Me.HexListBox1.Items.Add(HexListBoxItem30)
        Me.HexListBox1.Items.Add(HexListBoxItem31)
        Me.HexListBox1.Items.Add(HexListBoxItem32)
        Me.HexListBox1.Items.Add(HexListBoxItem33)
        Me.HexListBox1.Items.Add(HexListBoxItem34)
        Me.HexListBox1.Items.Add(HexListBoxItem35)
        Me.HexListBox1.Items.Add(HexListBoxItem36)
        Me.HexListBox1.Items.Add(HexListBoxItem37)
        Me.HexListBox1.Items.Add(HexListBoxItem38)
        Me.HexListBox1.Items.Add(HexListBoxItem39)
        Me.HexListBox1.Items.Add(HexListBoxItem40)
        Me.HexListBox1.Items.Add(HexListBoxItem41)
        Me.HexListBox1.Items.Add(HexListBoxItem42)
        Me.HexListBox1.Items.Add(HexListBoxItem43)
        Me.HexListBox1.Items.Add(HexListBoxItem44)
        Me.HexListBox1.Items.Add(HexListBoxItem45)
        Me.HexListBox1.Items.Add(HexListBoxItem46)
        Me.HexListBox1.Items.Add(HexListBoxItem47)
        Me.HexListBox1.Items.Add(HexListBoxItem48)
        Me.HexListBox1.Items.Add(HexListBoxItem49)
        Me.HexListBox1.Items.Add(HexListBoxItem50)
        Me.HexListBox1.Items.Add(HexListBoxItem51)
        Me.HexListBox1.Items.Add(HexListBoxItem52)
        Me.HexListBox1.Items.Add(HexListBoxItem53)
        Me.HexListBox1.Items.Add(HexListBoxItem54)
        Me.HexListBox1.Items.Add(HexListBoxItem55)
        Me.HexListBox1.Items.Add(HexListBoxItem56)
        Me.HexListBox1.Items.Add(HexListBoxItem57)
        Me.HexListBox1.Items.Add(HexListBoxItem58)
        Me.HexListBox1.Items.Add(HexListBoxItem59)
        Me.HexListBox1.Items.Add(HexListBoxItem60)
        Me.HexListBox1.Items.Add(HexListBoxItem61)
        Me.HexListBox1.Items.Add(HexListBoxItem62)
        Me.HexListBox1.Items.Add(HexListBoxItem63)
        Me.HexListBox1.Items.Add(HexListBoxItem64)
        Me.HexListBox1.Items.Add(HexListBoxItem65)
        Me.HexListBox1.Items.Add(HexListBoxItem66)
        Me.HexListBox1.Items.Add(HexListBoxItem67)
        Me.HexListBox1.Items.Add(HexListBoxItem68)
        Me.HexListBox1.Items.Add(HexListBoxItem69)
        Me.HexListBox1.Items.Add(HexListBoxItem70)
        Me.HexListBox1.Items.Add(HexListBoxItem71)
        Me.HexListBox1.Items.Add(HexListBoxItem72)
        Me.HexListBox1.Items.Add(HexListBoxItem73)
        Me.HexListBox1.Items.Add(HexListBoxItem74)
        Me.HexListBox1.Items.Add(HexListBoxItem75)
        Me.HexListBox1.Items.Add(HexListBoxItem76)
        Me.HexListBox1.Items.Add(HexListBoxItem77)
        Me.HexListBox1.Items.Add(HexListBoxItem78)
        Me.HexListBox1.Items.Add(HexListBoxItem79)
        Me.HexListBox1.Items.Add(HexListBoxItem80)
        Me.HexListBox1.Items.Add(HexListBoxItem81)
        Me.HexListBox1.Items.Add(HexListBoxItem82)
        Me.HexListBox1.Items.Add(HexListBoxItem83)
        Me.HexListBox1.Items.Add(HexListBoxItem84)
        Me.HexListBox1.Items.Add(HexListBoxItem85)
        Me.HexListBox1.Items.Add(HexListBoxItem86)
        Me.HexListBox1.Items.Add(HexListBoxItem87)
        Me.HexListBox1.Items.Add(HexListBoxItem88)
        Me.HexListBox1.Items.Add(HexListBoxItem89)
        Me.HexListBox1.Items.Add(HexListBoxItem90)
        Me.HexListBox1.Items.Add(HexListBoxItem91)
        Me.HexListBox1.Items.Add(HexListBoxItem92)
        Me.HexListBox1.Items.Add(HexListBoxItem93)
        Me.HexListBox1.Items.Add(HexListBoxItem94)
        Me.HexListBox1.Items.Add(HexListBoxItem95)
        Me.HexListBox1.Items.Add(HexListBoxItem96)
        Me.HexListBox1.Items.Add(HexListBoxItem97)
        Me.HexListBox1.Items.Add(HexListBoxItem98)
        Me.HexListBox1.Items.Add(HexListBoxItem99)
        Me.HexListBox1.Items.Add(HexListBoxItem100)
        Me.HexListBox1.Items.Add(HexListBoxItem101)
        Me.HexListBox1.Items.Add(HexListBoxItem102)
        Me.HexListBox1.Items.Add(HexListBoxItem103)
        Me.HexListBox1.Items.Add(HexListBoxItem104)
        Me.HexListBox1.Items.Add(HexListBoxItem105)
        Me.HexListBox1.Items.Add(HexListBoxItem106)
        Me.HexListBox1.Items.Add(HexListBoxItem107)
        Me.HexListBox1.Items.Add(HexListBoxItem108)
        Me.HexListBox1.Items.Add(HexListBoxItem109)
        Me.HexListBox1.Items.Add(HexListBoxItem110)
        Me.HexListBox1.Items.Add(HexListBoxItem111)
        Me.HexListBox1.Items.Add(HexListBoxItem112)
        Me.HexListBox1.Items.Add(HexListBoxItem113)
        Me.HexListBox1.Items.Add(HexListBoxItem114)
        Me.HexListBox1.Items.Add(HexListBoxItem115)
        Me.HexListBox1.Items.Add(HexListBoxItem116)
        Me.HexListBox1.Items.Add(HexListBoxItem117)
        Me.HexListBox1.Items.Add(HexListBoxItem118)
        Me.HexListBox1.Items.Add(HexListBoxItem119)
        Me.HexListBox1.Items.Add(HexListBoxItem120)
        Me.HexListBox1.Items.Add(HexListBoxItem121)
        Me.HexListBox1.Items.Add(HexListBoxItem122)
        Me.HexListBox1.Items.Add(HexListBoxItem123)
        Me.HexListBox1.Items.Add(HexListBoxItem124)
        Me.HexListBox1.Items.Add(HexListBoxItem125)
        Me.HexListBox1.Items.Add(HexListBoxItem126)
        Me.HexListBox1.Items.Add(HexListBoxItem127)
        Me.HexListBox1.Items.Add(HexListBoxItem128)
        Me.HexListBox1.Items.Add(HexListBoxItem129)
        Me.HexListBox1.Items.Add(HexListBoxItem130)
        Me.HexListBox1.Items.Add(HexListBoxItem131)
        Me.HexListBox1.Items.Add(HexListBoxItem132)
        Me.HexListBox1.Items.Add(HexListBoxItem133)
        Me.HexListBox1.Items.Add(HexListBoxItem134)
        Me.HexListBox1.Items.Add(HexListBoxItem135)
        Me.HexListBox1.Items.Add(HexListBoxItem136)
        Me.HexListBox1.Items.Add(HexListBoxItem137)
        Me.HexListBox1.Items.Add(HexListBoxItem138)
        Me.HexListBox1.Items.Add(HexListBoxItem139)
        Me.HexListBox1.Items.Add(HexListBoxItem140)
        Me.HexListBox1.Items.Add(HexListBoxItem141)
        Me.HexListBox1.Items.Add(HexListBoxItem142)
        Me.HexListBox1.Items.Add(HexListBoxItem143)
        Me.HexListBox1.Items.Add(HexListBoxItem144)
        Me.HexListBox1.Items.Add(HexListBoxItem145)
        Me.HexListBox1.Items.Add(HexListBoxItem146)
        Me.HexListBox1.Items.Add(HexListBoxItem147)
        Me.HexListBox1.Items.Add(HexListBoxItem148)
        Me.HexListBox1.Items.Add(HexListBoxItem149)
        Me.HexListBox1.Items.Add(HexListBoxItem150)
        Me.HexListBox1.Items.Add(HexListBoxItem151)
        Me.HexListBox1.Items.Add(HexListBoxItem152)
        Me.HexListBox1.Items.Add(HexListBoxItem153)
        Me.HexListBox1.Items.Add(HexListBoxItem154)
        Me.HexListBox1.Items.Add(HexListBoxItem155)
        Me.HexListBox1.Items.Add(HexListBoxItem156)
        Me.HexListBox1.Items.Add(HexListBoxItem157)
        Me.HexListBox1.Items.Add(HexListBoxItem158)
        Me.HexListBox1.Items.Add(HexListBoxItem159)
        Me.HexListBox1.Items.Add(HexListBoxItem160)
        Me.HexListBox1.Items.Add(HexListBoxItem161)
        Me.HexListBox1.Items.Add(HexListBoxItem162)
        Me.HexListBox1.Items.Add(HexListBoxItem163)
        Me.HexListBox1.Items.Add(HexListBoxItem164)
        Me.HexListBox1.Items.Add(HexListBoxItem165)
        Me.HexListBox1.Items.Add(HexListBoxItem166)
        Me.HexListBox1.Items.Add(HexListBoxItem167)
        Me.HexListBox1.Items.Add(HexListBoxItem168)
        Me.HexListBox1.Items.Add(HexListBoxItem169)
        Me.HexListBox1.Items.Add(HexListBoxItem170)
        Me.HexListBox1.Items.Add(HexListBoxItem171)
        Me.HexListBox1.Items.Add(HexListBoxItem172)
        Me.HexListBox1.Items.Add(HexListBoxItem173)
        Me.HexListBox1.Items.Add(HexListBoxItem174)
        Me.HexListBox1.Items.Add(HexListBoxItem175)
        Me.HexListBox1.Items.Add(HexListBoxItem176)
        Me.HexListBox1.Items.Add(HexListBoxItem177)
        Me.HexListBox1.Items.Add(HexListBoxItem178)
        Me.HexListBox1.Items.Add(HexListBoxItem179)
        Me.HexListBox1.Items.Add(HexListBoxItem180)
        Me.HexListBox1.Items.Add(HexListBoxItem181)
        Me.HexListBox1.Items.Add(HexListBoxItem182)
        Me.HexListBox1.Items.Add(HexListBoxItem183)
        Me.HexListBox1.Items.Add(HexListBoxItem184)
        Me.HexListBox1.Items.Add(HexListBoxItem185)
        Me.HexListBox1.Items.Add(HexListBoxItem186)
        Me.HexListBox1.Items.Add(HexListBoxItem187)
        Me.HexListBox1.Items.Add(HexListBoxItem188)
        Me.HexListBox1.Items.Add(HexListBoxItem189)
        Me.HexListBox1.Items.Add(HexListBoxItem190)
        Me.HexListBox1.Items.Add(HexListBoxItem191)
        Me.HexListBox1.Items.Add(HexListBoxItem192)
        Me.HexListBox1.Items.Add(HexListBoxItem193)
        Me.HexListBox1.Items.Add(HexListBoxItem194)
        Me.HexListBox1.Items.Add(HexListBoxItem195)
        Me.HexListBox1.Items.Add(HexListBoxItem196)
        Me.HexListBox1.Items.Add(HexListBoxItem197)
        Me.HexListBox1.Items.Add(HexListBoxItem198)
        Me.HexListBox1.Items.Add(HexListBoxItem199)
        Me.HexListBox1.Items.Add(HexListBoxItem200)
        Me.HexListBox1.Items.Add(HexListBoxItem201)
        Me.HexListBox1.Items.Add(HexListBoxItem202)
        Me.HexListBox1.Items.Add(HexListBoxItem203)
        Me.HexListBox1.Items.Add(HexListBoxItem204)
        Me.HexListBox1.Items.Add(HexListBoxItem205)
        Me.HexListBox1.Items.Add(HexListBoxItem206)
        Me.HexListBox1.Items.Add(HexListBoxItem207)
        Me.HexListBox1.Items.Add(HexListBoxItem208)
        Me.HexListBox1.Items.Add(HexListBoxItem209)
        Me.HexListBox1.Items.Add(HexListBoxItem210)
        Me.HexListBox1.Items.Add(HexListBoxItem211)
        Me.HexListBox1.Items.Add(HexListBoxItem212)
        Me.HexListBox1.Items.Add(HexListBoxItem213)
        Me.HexListBox1.Items.Add(HexListBoxItem214)
        Me.HexListBox1.Items.Add(HexListBoxItem215)
        Me.HexListBox1.Items.Add(HexListBoxItem216)
        Me.HexListBox1.Items.Add(HexListBoxItem217)
        Me.HexListBox1.Items.Add(HexListBoxItem218)
        Me.HexListBox1.Items.Add(HexListBoxItem219)
        Me.HexListBox1.Items.Add(HexListBoxItem220)
        Me.HexListBox1.Items.Add(HexListBoxItem221)
        Me.HexListBox1.Items.Add(HexListBoxItem222)
        Me.HexListBox1.Items.Add(HexListBoxItem223)
        Me.HexListBox1.Items.Add(HexListBoxItem224)
        Me.HexListBox1.Items.Add(HexListBoxItem225)
        Me.HexListBox1.Items.Add(HexListBoxItem226)
        Me.HexListBox1.Items.Add(HexListBoxItem227)
        Me.HexListBox1.Items.Add(HexListBoxItem228)
        Me.HexListBox1.Items.Add(HexListBoxItem229)
        Me.HexListBox1.Items.Add(HexListBoxItem230)
        Me.HexListBox1.Items.Add(HexListBoxItem231)
        Me.HexListBox1.Items.Add(HexListBoxItem232)
        Me.HexListBox1.Items.Add(HexListBoxItem233)
        Me.HexListBox1.Items.Add(HexListBoxItem234)
        Me.HexListBox1.Items.Add(HexListBoxItem235)
        Me.HexListBox1.Items.Add(HexListBoxItem236)
        Me.HexListBox1.Items.Add(HexListBoxItem237)
        Me.HexListBox1.Items.Add(HexListBoxItem238)
        Me.HexListBox1.Items.Add(HexListBoxItem239)
        Me.HexListBox1.Items.Add(HexListBoxItem240)
        Me.HexListBox1.Items.Add(HexListBoxItem241)
        Me.HexListBox1.Items.Add(HexListBoxItem242)
        Me.HexListBox1.Items.Add(HexListBoxItem243)
        Me.HexListBox1.Items.Add(HexListBoxItem244)
        Me.HexListBox1.Items.Add(HexListBoxItem245)
        Me.HexListBox1.Items.Add(HexListBoxItem246)
        Me.HexListBox1.Items.Add(HexListBoxItem247)
        Me.HexListBox1.Items.Add(HexListBoxItem248)
        Me.HexListBox1.Items.Add(HexListBoxItem249)
        Me.HexListBox1.Items.Add(HexListBoxItem250)
        Me.HexListBox1.Items.Add(HexListBoxItem251)
        Me.HexListBox1.Items.Add(HexListBoxItem252)
        Me.HexListBox1.Items.Add(HexListBoxItem253)
        Me.HexListBox1.Items.Add(HexListBoxItem254)
        Me.HexListBox1.Items.Add(HexListBoxItem255)
        Me.HexListBox1.Items.Add(HexListBoxItem256)
        Me.HexListBox1.Items.Add(HexListBoxItem257)
        Me.HexListBox1.Items.Add(HexListBoxItem258)
        Me.HexListBox1.Items.Add(HexListBoxItem259)
        Me.HexListBox1.Items.Add(HexListBoxItem260)
        Me.HexListBox1.Items.Add(HexListBoxItem261)
        Me.HexListBox1.Items.Add(HexListBoxItem262)
        Me.HexListBox1.Items.Add(HexListBoxItem263)
        Me.HexListBox1.Items.Add(HexListBoxItem264)
        Me.HexListBox1.Items.Add(HexListBoxItem265)
        Me.HexListBox1.Items.Add(HexListBoxItem266)
        Me.HexListBox1.Items.Add(HexListBoxItem267)
        Me.HexListBox1.Items.Add(HexListBoxItem268)
        Me.HexListBox1.Items.Add(HexListBoxItem269)
        Me.HexListBox1.Items.Add(HexListBoxItem270)
        Me.HexListBox1.Items.Add(HexListBoxItem271)
        Me.HexListBox1.Items.Add(HexListBoxItem272)
        Me.HexListBox1.Items.Add(HexListBoxItem273)
        Me.HexListBox1.Items.Add(HexListBoxItem274)
        Me.HexListBox1.Items.Add(HexListBoxItem275)
        Me.HexListBox1.Items.Add(HexListBoxItem276)
        Me.HexListBox1.Items.Add(HexListBoxItem277)
        Me.HexListBox1.Items.Add(HexListBoxItem278)
        Me.HexListBox1.Items.Add(HexListBoxItem279)
        Me.HexListBox1.Items.Add(HexListBoxItem280)
        Me.HexListBox1.Items.Add(HexListBoxItem281)
        Me.HexListBox1.Items.Add(HexListBoxItem282)
        Me.HexListBox1.Items.Add(HexListBoxItem283)
        Me.HexListBox1.Items.Add(HexListBoxItem284)
        Me.HexListBox1.Items.Add(HexListBoxItem285)
        Me.HexListBox1.Items.Add(HexListBoxItem286)
        Me.HexListBox1.Items.Add(HexListBoxItem287)
        Me.HexListBox1.Items.Add(HexListBoxItem288)
        Me.HexListBox1.Items.Add(HexListBoxItem289)
        Me.HexListBox1.Items.Add(HexListBoxItem290)
        Me.HexListBox1.Items.Add(HexListBoxItem291)
        Me.HexListBox1.Items.Add(HexListBoxItem292)
        Me.HexListBox1.Items.Add(HexListBoxItem293)
        Me.HexListBox1.Items.Add(HexListBoxItem294)
        Me.HexListBox1.Items.Add(HexListBoxItem295)
        Me.HexListBox1.Items.Add(HexListBoxItem296)
        Me.HexListBox1.Items.Add(HexListBoxItem297)
        Me.HexListBox1.Items.Add(HexListBoxItem298)
        Me.HexListBox1.Items.Add(HexListBoxItem299)
        Me.HexListBox1.Items.Add(HexListBoxItem300)
        Me.HexListBox1.Items.Add(HexListBoxItem301)
        Me.HexListBox1.Items.Add(HexListBoxItem302)
        Me.HexListBox1.Items.Add(HexListBoxItem303)
        Me.HexListBox1.Items.Add(HexListBoxItem304)
        Me.HexListBox1.Items.Add(HexListBoxItem305)
        Me.HexListBox1.Items.Add(HexListBoxItem306)
        Me.HexListBox1.Items.Add(HexListBoxItem307)
        Me.HexListBox1.Items.Add(HexListBoxItem308)
        Me.HexListBox1.Items.Add(HexListBoxItem309)
        Me.HexListBox1.Items.Add(HexListBoxItem310)
        Me.HexListBox1.Items.Add(HexListBoxItem311)
        Me.HexListBox1.Items.Add(HexListBoxItem312)
        Me.HexListBox1.Items.Add(HexListBoxItem313)
        Me.HexListBox1.Items.Add(HexListBoxItem314)
        Me.HexListBox1.Items.Add(HexListBoxItem315)
        Me.HexListBox1.Items.Add(HexListBoxItem316)
        Me.HexListBox1.Items.Add(HexListBoxItem317)
        Me.HexListBox1.Items.Add(HexListBoxItem318)
        Me.HexListBox1.Items.Add(HexListBoxItem319)
        Me.HexListBox1.Items.Add(HexListBoxItem320)
        Me.HexListBox1.Items.Add(HexListBoxItem321)
        Me.HexListBox1.Items.Add(HexListBoxItem322)
        Me.HexListBox1.Items.Add(HexListBoxItem323)
        Me.HexListBox1.Items.Add(HexListBoxItem324)
        Me.HexListBox1.Items.Add(HexListBoxItem325)
        Me.HexListBox1.Items.Add(HexListBoxItem326)
        Me.HexListBox1.Items.Add(HexListBoxItem327)
        Me.HexListBox1.Items.Add(HexListBoxItem328)
        Me.HexListBox1.Items.Add(HexListBoxItem329)
        Me.HexListBox1.Items.Add(HexListBoxItem330)
        Me.HexListBox1.Items.Add(HexListBoxItem331)
        Me.HexListBox1.Items.Add(HexListBoxItem332)
        Me.HexListBox1.Items.Add(HexListBoxItem333)
        Me.HexListBox1.Items.Add(HexListBoxItem334)
        Me.HexListBox1.Items.Add(HexListBoxItem335)
        Me.HexListBox1.Items.Add(HexListBoxItem336)
        Me.HexListBox1.Items.Add(HexListBoxItem337)
        Me.HexListBox1.Items.Add(HexListBoxItem338)
        Me.HexListBox1.Items.Add(HexListBoxItem339)
        Me.HexListBox1.Items.Add(HexListBoxItem340)
        Me.HexListBox1.Items.Add(HexListBoxItem341)
        Me.HexListBox1.Items.Add(HexListBoxItem342)
        Me.HexListBox1.Items.Add(HexListBoxItem343)
        Me.HexListBox1.Items.Add(HexListBoxItem344)
        Me.HexListBox1.Items.Add(HexListBoxItem345)
        Me.HexListBox1.Items.Add(HexListBoxItem346)
        Me.HexListBox1.Items.Add(HexListBoxItem347)
        Me.HexListBox1.Items.Add(HexListBoxItem348)
        Me.HexListBox1.Items.Add(HexListBoxItem349)
        Me.HexListBox1.Items.Add(HexListBoxItem350)
        Me.HexListBox1.Items.Add(HexListBoxItem351)
        Me.HexListBox1.Items.Add(HexListBoxItem352)
        Me.HexListBox1.Items.Add(HexListBoxItem353)
        Me.HexListBox1.Items.Add(HexListBoxItem354)
        Me.HexListBox1.Items.Add(HexListBoxItem355)
        Me.HexListBox1.Items.Add(HexListBoxItem356)
        Me.HexListBox1.Items.Add(HexListBoxItem357)
        Me.HexListBox1.Items.Add(HexListBoxItem358)
        Me.HexListBox1.Items.Add(HexListBoxItem359)
        Me.HexListBox1.Items.Add(HexListBoxItem360)
        Me.HexListBox1.Items.Add(HexListBoxItem361)
        Me.HexListBox1.Items.Add(HexListBoxItem362)
        Me.HexListBox1.Items.Add(HexListBoxItem363)
        Me.HexListBox1.Items.Add(HexListBoxItem364)
        Me.HexListBox1.Items.Add(HexListBoxItem365)
        Me.HexListBox1.Items.Add(HexListBoxItem366)
        Me.HexListBox1.Location = New System.Drawing.Point(16, 30)
        Me.HexListBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.HexListBox1.Name = "HexListBox1"
        Me.HexListBox1.SelectedItem = HexListBoxItem1
        Me.HexListBox1.Size = New System.Drawing.Size(232, 537)
        Me.HexListBox1.TabIndex = 18
        '
        'Text_Game
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BasicListBoxAssociate1)
        Me.Controls.Add(Me.HexListBox1)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Text_Game"
        Me.Size = New System.Drawing.Size(787, 603)
        Me.BasicListBoxAssociate1.ResumeLayout(False)
        Me.BasicListBoxAssociate1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BasicListBoxAssociate1 As BasicListBoxAssociate
    Friend WithEvents HexListBox1 As HexListBox
    Friend WithEvents MessageBox As HexMessageBox
End Class
