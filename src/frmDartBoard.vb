''' <summary>
''' Turns mouse positions over picDartBoard into labels such as "D20", "T5" or "B50" by testing them
''' against hand-placed polygon outlines. When the form loads, five builder methods run in a fixed
''' order. Each one creates GraphicsPath objects, appends every path to the polygons list and
''' records its label in polygonNames, keyed by that same path object. Mouse moves and mouse presses
''' both scan polygons from the front and take the first path that contains the point, so list order
''' decides any overlap. A move stores the hit in lastPolygon, which the Paint handler outlines in
''' blue, and updates a tooltip; a press shows the label, or "0" where no outline matches.
''' </summary>
Public Class frmDartBoard

    ''' <summary>
    ''' This only builds the controls. The outlines are built in frmDartBoard_Load, so until Load
    ''' has run the list is empty and every position counts as outside the board.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Every outline the form can hit-test, in the order the builders append them: 16 from each of
    ''' the first four builders and 18 from the fifth, 82 paths in all. Both mouse handlers walk the
    ''' list from the front and stop at the first path containing the pointer. Where outlines
    ''' overlap, the earlier one therefore wins, and reordering the Adds or the builder calls
    ''' changes which label a shared pixel gets.
    ''' </summary>
    Dim polygons As New ArrayList
    ''' <summary>
    ''' Maps each path object in polygons to its label. The key is the path object, not its shape,
    ''' so a lookup must use the very instance taken from polygons. The 82 paths carry 62 distinct
    ''' labels, because every S label belongs to two paths.
    ''' </summary>
    Dim polygonNames As New Hashtable
    ''' <summary>
    ''' The path under the pointer as of the last MouseMove, or Nothing when the pointer is over no
    ''' outline. MouseMove writes it and the Paint handler reads it, so it has to be set before
    ''' Refresh is called; otherwise the repaint draws the wrong shape.
    ''' </summary>
    Dim lastPolygon As Drawing2D.GraphicsPath = Nothing
    Dim iTel As Int32 = 0
    ''' <summary>
    ''' The only tooltip used for picDartBoard; MouseMove replaces its text when the hovered path
    ''' changes and blanks it when the pointer leaves every outline.
    ''' </summary>
    Dim ToolTip1 As ToolTip = New ToolTip
    ''' <summary>
    ''' Adds the 16 outlines labelled for 20, 1, 18 and 4, four per number: a D band, an S piece, a
    ''' T band and a second S piece that reuses the S label. Each block fills the same 13-point
    ''' array, builds a new GraphicsPath from it, then appends the path to polygons and records its
    ''' label in polygonNames straight away, so the two collections never get out of step. Because
    ''' this builder runs first, its paths are tested before all others.
    ''' </summary>
    Private Sub sbMakeThePolygons1()

        Dim gp As Drawing2D.GraphicsPath
        Dim arPoints() As Point

        ' Indexes 0 to 12 give thirteen Points, each (0,0) until written. Every block in this
        ' method sets all thirteen before AddPolygon, so no vertex from the previous outline
        ' carries into the next one; shapes with fewer real corners repeat a point to fill the
        ' spare slots.
        ReDim arPoints(12)
        arPoints(0).X = 269 : arPoints(0).Y = 77
        arPoints(1).X = 279 : arPoints(1).Y = 76
        arPoints(2).X = 296 : arPoints(2).Y = 74
        arPoints(3).X = 314 : arPoints(3).Y = 75
        arPoints(4).X = 329 : arPoints(4).Y = 76
        arPoints(5).X = 334 : arPoints(5).Y = 76
        arPoints(6).X = 333 : arPoints(6).Y = 85
        arPoints(7).X = 323 : arPoints(7).Y = 84
        arPoints(8).X = 311 : arPoints(8).Y = 83
        arPoints(9).X = 299 : arPoints(9).Y = 83
        arPoints(10).X = 286 : arPoints(10).Y = 84
        arPoints(11).X = 275 : arPoints(11).Y = 85
        arPoints(12).X = 271 : arPoints(12).Y = 86

        ' D20 covers x 269–334 and y 74–86. Tracing a press at (300,80): the top edge there lies
        ' near y 74 and the bottom edge near y 83, so the point is inside. As the very first path
        ' in polygons, D20 answers "D20" before any other path is tested.
        gp = New Drawing2D.GraphicsPath
        ' AddPolygon closes the figure itself, so the last entry (271,86) need not repeat the
        ' first (269,77); the closing edge between them is added anyway.
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "D20")


        ' First S20 piece, just below D20. At x 300 the D20 bottom edge is at y 83 and this
        ' outline's top edge is at y 88, so pixels such as (300,86) belong to no path: hovering
        ' there clears the highlight and a press there reports "0". Entries 11 and 12 repeat the
        ' start (270,90) and add only zero-length edges.
        arPoints(0).X = 270 : arPoints(0).Y = 90
        arPoints(1).X = 280 : arPoints(1).Y = 156
        arPoints(2).X = 289 : arPoints(2).Y = 154
        arPoints(3).X = 298 : arPoints(3).Y = 154
        arPoints(4).X = 312 : arPoints(4).Y = 155
        arPoints(5).X = 321 : arPoints(5).Y = 155
        arPoints(6).X = 332 : arPoints(6).Y = 90
        arPoints(7).X = 319 : arPoints(7).Y = 88
        arPoints(8).X = 305 : arPoints(8).Y = 88
        arPoints(9).X = 290 : arPoints(9).Y = 88
        arPoints(10).X = 282 : arPoints(10).Y = 89
        arPoints(11).X = 270 : arPoints(11).Y = 90
        arPoints(12).X = 270 : arPoints(12).Y = 90

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S20")


        ' T20 band, y 159–169, fitted between the first S20 piece, whose bottom edge lies near y
        ' 154–155, and the second S20 piece, which starts at y 173–174. The thin strips left above
        ' and below the band are unlabelled.
        arPoints(0).X = 281 : arPoints(0).Y = 161
        arPoints(1).X = 282 : arPoints(1).Y = 169
        arPoints(2).X = 291 : arPoints(2).Y = 169
        arPoints(3).X = 297 : arPoints(3).Y = 168
        arPoints(4).X = 309 : arPoints(4).Y = 169
        arPoints(5).X = 319 : arPoints(5).Y = 169
        arPoints(6).X = 321 : arPoints(6).Y = 160
        arPoints(7).X = 314 : arPoints(7).Y = 160
        arPoints(8).X = 306 : arPoints(8).Y = 159
        arPoints(9).X = 298 : arPoints(9).Y = 159
        arPoints(10).X = 289 : arPoints(10).Y = 160
        arPoints(11).X = 281 : arPoints(11).Y = 161
        arPoints(12).X = 281 : arPoints(12).Y = 161

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "T20")


        ' Entries 4 to 11 all hold (298,274), so this second S20 piece has only five real corners.
        ' It forms a narrow wedge from the top edge at y 173–174 down to a tip at x 298–301, y
        ' 274. Tracing a press at (300,200): at that height the left side is near x 287 and the
        ' right side near x 314, so the point lies inside.
        arPoints(0).X = 283 : arPoints(0).Y = 174
        arPoints(1).X = 300 : arPoints(1).Y = 173
        arPoints(2).X = 318 : arPoints(2).Y = 174
        arPoints(3).X = 301 : arPoints(3).Y = 274
        arPoints(4).X = 298 : arPoints(4).Y = 274
        arPoints(5).X = 298 : arPoints(5).Y = 274
        arPoints(6).X = 298 : arPoints(6).Y = 274
        arPoints(7).X = 298 : arPoints(7).Y = 274
        arPoints(8).X = 298 : arPoints(8).Y = 274
        arPoints(9).X = 298 : arPoints(9).Y = 274
        arPoints(10).X = 298 : arPoints(10).Y = 274
        arPoints(11).X = 298 : arPoints(11).Y = 274
        arPoints(12).X = 283 : arPoints(12).Y = 174

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        ' Second Add under the label S20. The key is this new path object, not the text, so it
        ' does not collide with the earlier S20 entry. For the press at (300,200), D20, the first
        ' S20 piece and T20 are tested first and miss, and this fourth path answers "S20".
        polygonNames.Add(gp, "S20")

        '----------------------- D1

        arPoints(0).X = 339 : arPoints(0).Y = 77
        ' Entries 0 to 2 all hold (339,77), so the band's first real edge runs to (354,80). D20's
        ' right side ends at x 333–334 and this band starts at x 338–339, which leaves a narrow
        ' vertical gap of unlabelled pixels between the two.
        arPoints(1).X = 339 : arPoints(1).Y = 77
        arPoints(2).X = 339 : arPoints(2).Y = 77
        arPoints(3).X = 354 : arPoints(3).Y = 80
        arPoints(4).X = 367 : arPoints(4).Y = 83
        arPoints(5).X = 382 : arPoints(5).Y = 89
        arPoints(6).X = 400 : arPoints(6).Y = 97
        arPoints(7).X = 396 : arPoints(7).Y = 105
        arPoints(8).X = 386 : arPoints(8).Y = 99
        arPoints(9).X = 371 : arPoints(9).Y = 94
        arPoints(10).X = 356 : arPoints(10).Y = 90
        arPoints(11).X = 338 : arPoints(11).Y = 86
        arPoints(12).X = 339 : arPoints(12).Y = 77

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "D1")

        ' The outline runs along the outer edge through entries 1–6 out to (393,109), then down a
        ' straight side to the inner corner (363,168). It returns along the inner edge through
        ' entries 8–10 to (325,157) and goes back up to the start. Entries 0, 1, 11 and 12 are all
        ' (337,90).
        arPoints(0).X = 337 : arPoints(0).Y = 90
        arPoints(1).X = 337 : arPoints(1).Y = 90
        arPoints(2).X = 347 : arPoints(2).Y = 92
        arPoints(3).X = 359 : arPoints(3).Y = 94
        arPoints(4).X = 373 : arPoints(4).Y = 99
        arPoints(5).X = 388 : arPoints(5).Y = 105
        arPoints(6).X = 393 : arPoints(6).Y = 109

        arPoints(7).X = 363 : arPoints(7).Y = 168

        arPoints(8).X = 352 : arPoints(8).Y = 164
        arPoints(9).X = 338 : arPoints(9).Y = 159
        arPoints(10).X = 325 : arPoints(10).Y = 157
        arPoints(11).X = 337 : arPoints(11).Y = 90
        arPoints(12).X = 337 : arPoints(12).Y = 90

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S1")

        '----------------------- T1


        arPoints(0).X = 324 : arPoints(0).Y = 160
        ' Entries 0, 1 and 12 share (324,160), leaving eleven distinct corners; the band spans y
        ' 160–180 and sits between the two S1 pieces.
        arPoints(1).X = 324 : arPoints(1).Y = 160
        arPoints(2).X = 334 : arPoints(2).Y = 162
        arPoints(3).X = 341 : arPoints(3).Y = 165

        arPoints(4).X = 349 : arPoints(4).Y = 168

        arPoints(5).X = 354 : arPoints(5).Y = 169
        arPoints(6).X = 361 : arPoints(6).Y = 172
        arPoints(7).X = 357 : arPoints(7).Y = 180
        arPoints(8).X = 350 : arPoints(8).Y = 177
        arPoints(9).X = 340 : arPoints(9).Y = 174
        arPoints(10).X = 331 : arPoints(10).Y = 171
        arPoints(11).X = 323 : arPoints(11).Y = 169
        arPoints(12).X = 324 : arPoints(12).Y = 160

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "T1")

        '---------- second part

        arPoints(0).X = 323 : arPoints(0).Y = 174
        ' Entries 0, 1 and 8–12 all hold (323,174), so the wedge has five real corners and its tip
        ' is the short edge (308,275)–(305,274). That tip stops above the B25 outline, whose top
        ' vertices are at y 279–280; pixels between the tip and B25 get a label only if another
        ' wedge covers them.
        arPoints(1).X = 323 : arPoints(1).Y = 174
        arPoints(2).X = 330 : arPoints(2).Y = 175
        arPoints(3).X = 339 : arPoints(3).Y = 178
        arPoints(4).X = 346 : arPoints(4).Y = 180
        arPoints(5).X = 354 : arPoints(5).Y = 184
        arPoints(6).X = 308 : arPoints(6).Y = 275
        arPoints(7).X = 305 : arPoints(7).Y = 274
        arPoints(8).X = 323 : arPoints(8).Y = 174
        arPoints(9).X = 323 : arPoints(9).Y = 174
        arPoints(10).X = 323 : arPoints(10).Y = 174
        arPoints(11).X = 323 : arPoints(11).Y = 174
        arPoints(12).X = 323 : arPoints(12).Y = 174

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S1")

        '---------------------- D18


        arPoints(0).X = 404 : arPoints(0).Y = 99
        ' Entry 12 repeats entry 0 at (404,99), so the closing edge AddPolygon adds has zero
        ' length; the band runs from there to (457,137) along the outside and back along the
        ' inside.
        arPoints(1).X = 412 : arPoints(1).Y = 103
        arPoints(2).X = 422 : arPoints(2).Y = 109
        arPoints(3).X = 437 : arPoints(3).Y = 119
        arPoints(4).X = 446 : arPoints(4).Y = 127
        arPoints(5).X = 457 : arPoints(5).Y = 137
        arPoints(6).X = 451 : arPoints(6).Y = 144
        arPoints(7).X = 444 : arPoints(7).Y = 138
        arPoints(8).X = 435 : arPoints(8).Y = 130
        arPoints(9).X = 427 : arPoints(9).Y = 124
        arPoints(10).X = 420 : arPoints(10).Y = 119
        arPoints(11).X = 400 : arPoints(11).Y = 107
        arPoints(12).X = 404 : arPoints(12).Y = 99

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "D18")


        ' The outline follows the outer arc through entries 0–5 to (448,148), then a straight side
        ' in to (399,195). It returns along the inner arc through entries 6–11 to (366,171) and
        ' takes a straight side back out to (397,111), which entry 12 repeats.
        arPoints(0).X = 397 : arPoints(0).Y = 111
        arPoints(1).X = 409 : arPoints(1).Y = 117
        arPoints(2).X = 418 : arPoints(2).Y = 124
        arPoints(3).X = 427 : arPoints(3).Y = 130
        arPoints(4).X = 437 : arPoints(4).Y = 138
        arPoints(5).X = 448 : arPoints(5).Y = 148
        arPoints(6).X = 399 : arPoints(6).Y = 195
        arPoints(7).X = 394 : arPoints(7).Y = 190
        arPoints(8).X = 386 : arPoints(8).Y = 183
        arPoints(9).X = 376 : arPoints(9).Y = 177
        arPoints(10).X = 370 : arPoints(10).Y = 173
        arPoints(11).X = 366 : arPoints(11).Y = 171
        arPoints(12).X = 397 : arPoints(12).Y = 111

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S18")

        ' ------------------------- T18

        arPoints(0).X = 365 : arPoints(0).Y = 174
        ' T18 spans x 361–396 and y 174–204; entries 0 to 11 are all distinct, and entry 12
        ' returns to (365,174).
        arPoints(1).X = 369 : arPoints(1).Y = 177
        arPoints(2).X = 378 : arPoints(2).Y = 183
        arPoints(3).X = 385 : arPoints(3).Y = 188
        arPoints(4).X = 390 : arPoints(4).Y = 192
        arPoints(5).X = 396 : arPoints(5).Y = 197
        arPoints(6).X = 390 : arPoints(6).Y = 204
        arPoints(7).X = 384 : arPoints(7).Y = 199
        arPoints(8).X = 377 : arPoints(8).Y = 193
        arPoints(9).X = 372 : arPoints(9).Y = 190
        arPoints(10).X = 366 : arPoints(10).Y = 186
        arPoints(11).X = 361 : arPoints(11).Y = 183
        arPoints(12).X = 365 : arPoints(12).Y = 174

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "T18")


        '----------

        arPoints(0).X = 357 : arPoints(0).Y = 187
        ' Entries 9–12 repeat (357,187), leaving nine real corners. The inner tip runs through
        ' (315,282), (313,279) and (310,277), within a few pixels of the B25 edge through
        ' (307,280) and (314,285). If the two outlines ever overlapped, this path would win the
        ' shared pixels because it comes earlier in polygons.
        arPoints(1).X = 364 : arPoints(1).Y = 190
        arPoints(2).X = 369 : arPoints(2).Y = 193
        arPoints(3).X = 375 : arPoints(3).Y = 197
        arPoints(4).X = 379 : arPoints(4).Y = 201
        arPoints(5).X = 387 : arPoints(5).Y = 208
        arPoints(6).X = 315 : arPoints(6).Y = 282
        arPoints(7).X = 313 : arPoints(7).Y = 279
        arPoints(8).X = 310 : arPoints(8).Y = 277
        arPoints(9).X = 357 : arPoints(9).Y = 187
        arPoints(10).X = 357 : arPoints(10).Y = 187
        arPoints(11).X = 357 : arPoints(11).Y = 187
        arPoints(12).X = 357 : arPoints(12).Y = 187

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S18")

        '--------------------- Double D4

        arPoints(0).X = 460 : arPoints(0).Y = 141
        ' The last entry (455,147) differs from the first (460,141); AddPolygon's automatic
        ' closing joins them, so the band is still closed.
        arPoints(1).X = 466 : arPoints(1).Y = 147
        arPoints(2).X = 474 : arPoints(2).Y = 156
        arPoints(3).X = 482 : arPoints(3).Y = 167
        arPoints(4).X = 489 : arPoints(4).Y = 177
        arPoints(5).X = 498 : arPoints(5).Y = 192
        arPoints(6).X = 490 : arPoints(6).Y = 197
        arPoints(7).X = 486 : arPoints(7).Y = 190
        arPoints(8).X = 483 : arPoints(8).Y = 183
        arPoints(9).X = 480 : arPoints(9).Y = 178
        arPoints(10).X = 474 : arPoints(10).Y = 169
        arPoints(11).X = 458 : arPoints(11).Y = 151
        arPoints(12).X = 455 : arPoints(12).Y = 147

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "D4")


        ' Entries 11 and 12 both repeat the start (451,150), so the piece has eleven distinct
        ' corners. They run from the outer corner (486,198) in to (426,229) and back up the inner
        ' side to (404,197).
        arPoints(0).X = 451 : arPoints(0).Y = 150
        arPoints(1).X = 458 : arPoints(1).Y = 158
        arPoints(2).X = 465 : arPoints(2).Y = 165
        arPoints(3).X = 475 : arPoints(3).Y = 179
        arPoints(4).X = 486 : arPoints(4).Y = 198
        arPoints(5).X = 426 : arPoints(5).Y = 229
        arPoints(6).X = 422 : arPoints(6).Y = 223
        arPoints(7).X = 419 : arPoints(7).Y = 217
        arPoints(8).X = 413 : arPoints(8).Y = 209
        arPoints(9).X = 408 : arPoints(9).Y = 202
        arPoints(10).X = 404 : arPoints(10).Y = 197
        arPoints(11).X = 451 : arPoints(11).Y = 150
        arPoints(12).X = 451 : arPoints(12).Y = 150

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S4")


        '-------------------- T4

        arPoints(0).X = 399 : arPoints(0).Y = 200
        ' T4 spans x 393–422 and y 200–235; entry 12 returns to the start (399,200).
        arPoints(1).X = 402 : arPoints(1).Y = 203
        arPoints(2).X = 408 : arPoints(2).Y = 209
        arPoints(3).X = 412 : arPoints(3).Y = 215
        arPoints(4).X = 417 : arPoints(4).Y = 221
        arPoints(5).X = 422 : arPoints(5).Y = 231
        arPoints(6).X = 414 : arPoints(6).Y = 235
        arPoints(7).X = 410 : arPoints(7).Y = 229
        arPoints(8).X = 406 : arPoints(8).Y = 222
        arPoints(9).X = 402 : arPoints(9).Y = 217
        arPoints(10).X = 398 : arPoints(10).Y = 211
        arPoints(11).X = 393 : arPoints(11).Y = 207
        arPoints(12).X = 399 : arPoints(12).Y = 200

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "T4")


        '--------------------------- S4

        arPoints(0).X = 390 : arPoints(0).Y = 210
        ' After the five outer points the wedge jumps to the tip (319,284)–(317,284), and entries
        ' 7–12 all return to (390,210), so only seven corners are real. The tip stays just outside
        ' B25, whose edge at that height passes (314,285). Any pixel covered by both would read
        ' S4, since this path comes before B25 in polygons.
        arPoints(1).X = 394 : arPoints(1).Y = 214
        arPoints(2).X = 399 : arPoints(2).Y = 219
        arPoints(3).X = 405 : arPoints(3).Y = 228
        arPoints(4).X = 410 : arPoints(4).Y = 236

        arPoints(5).X = 319 : arPoints(5).Y = 284
        arPoints(6).X = 317 : arPoints(6).Y = 284

        arPoints(7).X = 390 : arPoints(7).Y = 210
        arPoints(8).X = 390 : arPoints(8).Y = 210
        arPoints(9).X = 390 : arPoints(9).Y = 210
        arPoints(10).X = 390 : arPoints(10).Y = 210
        arPoints(11).X = 390 : arPoints(11).Y = 210
        arPoints(12).X = 390 : arPoints(12).Y = 210

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S4")

    End Sub

    ''' <summary>
    ''' Adds the next 16 outlines, for 13, 6, 10 and 15, with the same D, S, T, second-S pattern and
    ''' its own local 13-point array. Because it runs after sbMakeThePolygons1, these paths take
    ''' positions 17 to 32 in polygons, and any pixel they share with a first-builder path keeps the
    ''' earlier label.
    ''' </summary>
    Private Sub sbMakeThePolygons2()

        Dim gp As Drawing2D.GraphicsPath
        Dim arPoints() As Point

        ReDim arPoints(12)

        '------------------- D13


        arPoints(0).X = 500 : arPoints(0).Y = 197
        ' D13 covers x 492–520 and y 197–260; entry 12 repeats the start (500,197).
        arPoints(1).X = 503 : arPoints(1).Y = 204
        arPoints(2).X = 508 : arPoints(2).Y = 212
        arPoints(3).X = 514 : arPoints(3).Y = 232
        arPoints(4).X = 518 : arPoints(4).Y = 248
        arPoints(5).X = 520 : arPoints(5).Y = 259
        arPoints(6).X = 510 : arPoints(6).Y = 260
        arPoints(7).X = 509 : arPoints(7).Y = 249
        arPoints(8).X = 505 : arPoints(8).Y = 234
        arPoints(9).X = 500 : arPoints(9).Y = 220
        arPoints(10).X = 495 : arPoints(10).Y = 209
        arPoints(11).X = 492 : arPoints(11).Y = 201
        arPoints(12).X = 500 : arPoints(12).Y = 197

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "D13")

        '------------------ S13

        arPoints(0).X = 488 : arPoints(0).Y = 203
        ' Tracing a press at (470,240): at x 470 the upper side, from (428,234) to (488,203), is
        ' near y 212, and the lower side, from (507,261) to (439,273), is near y 268, so the point
        ' is inside. None of the first builder's outlines reach it and D13 starts at x 492, so
        ' this 18th path answers "S13".
        arPoints(1).X = 492 : arPoints(1).Y = 211
        arPoints(2).X = 498 : arPoints(2).Y = 226
        arPoints(3).X = 502 : arPoints(3).Y = 236
        arPoints(4).X = 505 : arPoints(4).Y = 249
        arPoints(5).X = 507 : arPoints(5).Y = 261
        arPoints(6).X = 439 : arPoints(6).Y = 273
        arPoints(7).X = 437 : arPoints(7).Y = 263
        arPoints(8).X = 435 : arPoints(8).Y = 253
        arPoints(9).X = 432 : arPoints(9).Y = 245
        arPoints(10).X = 428 : arPoints(10).Y = 236
        arPoints(11).X = 428 : arPoints(11).Y = 234
        arPoints(12).X = 488 : arPoints(12).Y = 203

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S13")

        ' ------------------------- T13

        arPoints(0).X = 424 : arPoints(0).Y = 236
        ' T13 spans x 416–436 and y 236–274 and fills the space between the two S13 pieces; entry
        ' 12 returns to (424,236).
        arPoints(1).X = 427 : arPoints(1).Y = 242
        arPoints(2).X = 429 : arPoints(2).Y = 248
        arPoints(3).X = 432 : arPoints(3).Y = 256
        arPoints(4).X = 435 : arPoints(4).Y = 265
        arPoints(5).X = 436 : arPoints(5).Y = 273
        arPoints(6).X = 426 : arPoints(6).Y = 274
        arPoints(7).X = 425 : arPoints(7).Y = 268
        arPoints(8).X = 423 : arPoints(8).Y = 260
        arPoints(9).X = 420 : arPoints(9).Y = 252
        arPoints(10).X = 418 : arPoints(10).Y = 246
        arPoints(11).X = 416 : arPoints(11).Y = 240
        arPoints(12).X = 424 : arPoints(12).Y = 236

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "T13")


        '-------------------

        arPoints(0).X = 412 : arPoints(0).Y = 242
        ' Entries 5–8 hold (322,292) and entries 9–11 sit at x 321, y 288–289. The wedge therefore
        ' ends in a tip about four pixels tall at x 321–322, just right of B25's rightmost vertex
        ' (319,296).
        arPoints(1).X = 415 : arPoints(1).Y = 248
        arPoints(2).X = 418 : arPoints(2).Y = 256
        arPoints(3).X = 421 : arPoints(3).Y = 265
        arPoints(4).X = 422 : arPoints(4).Y = 275
        arPoints(5).X = 322 : arPoints(5).Y = 292
        arPoints(6).X = 322 : arPoints(6).Y = 292
        arPoints(7).X = 322 : arPoints(7).Y = 292
        arPoints(8).X = 322 : arPoints(8).Y = 292
        arPoints(9).X = 321 : arPoints(9).Y = 289
        arPoints(10).X = 321 : arPoints(10).Y = 289
        arPoints(11).X = 321 : arPoints(11).Y = 288
        arPoints(12).X = 412 : arPoints(12).Y = 242

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S13")

        '------------------------------------ D6

        arPoints(0).X = 521 : arPoints(0).Y = 263
        ' D6 spans x 512–523 and y 263–328; at y 300 it runs from x 514 to 523, so the band is
        ' about nine pixels thick there.
        arPoints(1).X = 522 : arPoints(1).Y = 273
        arPoints(2).X = 523 : arPoints(2).Y = 286
        arPoints(3).X = 523 : arPoints(3).Y = 300
        arPoints(4).X = 522 : arPoints(4).Y = 315
        arPoints(5).X = 521 : arPoints(5).Y = 328
        arPoints(6).X = 512 : arPoints(6).Y = 327
        arPoints(7).X = 513 : arPoints(7).Y = 312
        arPoints(8).X = 514 : arPoints(8).Y = 300
        arPoints(9).X = 514 : arPoints(9).Y = 290
        arPoints(10).X = 514 : arPoints(10).Y = 277
        arPoints(11).X = 512 : arPoints(11).Y = 264
        arPoints(12).X = 521 : arPoints(12).Y = 263

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "D6")

        '---------------------------------------- S6

        arPoints(0).X = 508 : arPoints(0).Y = 265
        ' The inner side of this piece is almost vertical, with entries 6–11 lying at x 440–441
        ' from y 277 to 316, while the outer side follows x 508–510; entry 12 repeats the start
        ' (508,265).
        arPoints(1).X = 509 : arPoints(1).Y = 276
        arPoints(2).X = 510 : arPoints(2).Y = 289
        arPoints(3).X = 509 : arPoints(3).Y = 304
        arPoints(4).X = 508 : arPoints(4).Y = 320
        arPoints(5).X = 508 : arPoints(5).Y = 327
        arPoints(6).X = 440 : arPoints(6).Y = 316
        arPoints(7).X = 441 : arPoints(7).Y = 306
        arPoints(8).X = 441 : arPoints(8).Y = 300
        arPoints(9).X = 441 : arPoints(9).Y = 290
        arPoints(10).X = 441 : arPoints(10).Y = 281
        arPoints(11).X = 441 : arPoints(11).Y = 277
        arPoints(12).X = 508 : arPoints(12).Y = 265

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S6")

        '------------------------------------------- T6

        arPoints(0).X = 436 : arPoints(0).Y = 276
        ' T6 spans x 427–437 and y 276–315 and sits between the two S6 pieces; entry 12 returns to
        ' (436,276).
        arPoints(1).X = 437 : arPoints(1).Y = 283
        arPoints(2).X = 437 : arPoints(2).Y = 292
        arPoints(3).X = 437 : arPoints(3).Y = 302
        arPoints(4).X = 437 : arPoints(4).Y = 310
        arPoints(5).X = 437 : arPoints(5).Y = 315
        arPoints(6).X = 427 : arPoints(6).Y = 314
        arPoints(7).X = 428 : arPoints(7).Y = 308
        arPoints(8).X = 429 : arPoints(8).Y = 299
        arPoints(9).X = 429 : arPoints(9).Y = 291
        arPoints(10).X = 428 : arPoints(10).Y = 284
        arPoints(11).X = 428 : arPoints(11).Y = 279
        arPoints(12).X = 436 : arPoints(12).Y = 276

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "T6")

        '------------------------------------------------ Single S6

        arPoints(0).X = 423 : arPoints(0).Y = 279
        ' Entries 7–11 all hold (323,295). After the outer corners from (423,279) to (423,313),
        ' the outline narrows to a tip from (323,299) to (323,295), four pixels tall.
        arPoints(1).X = 424 : arPoints(1).Y = 283
        arPoints(2).X = 424 : arPoints(2).Y = 289
        arPoints(3).X = 425 : arPoints(3).Y = 295
        arPoints(4).X = 424 : arPoints(4).Y = 305
        arPoints(5).X = 423 : arPoints(5).Y = 313
        arPoints(6).X = 323 : arPoints(6).Y = 299
        arPoints(7).X = 323 : arPoints(7).Y = 295
        arPoints(8).X = 323 : arPoints(8).Y = 295
        arPoints(9).X = 323 : arPoints(9).Y = 295
        arPoints(10).X = 323 : arPoints(10).Y = 295
        arPoints(11).X = 323 : arPoints(11).Y = 295
        arPoints(12).X = 423 : arPoints(12).Y = 279

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S6")

        '----------------------------------------------- D10


        arPoints(0).X = 520 : arPoints(0).Y = 333
        ' The last entry (510,332) differs from the first (520,333); the closing edge comes from
        ' AddPolygon.
        arPoints(1).X = 517 : arPoints(1).Y = 346
        arPoints(2).X = 515 : arPoints(2).Y = 353
        arPoints(3).X = 512 : arPoints(3).Y = 363
        arPoints(4).X = 508 : arPoints(4).Y = 376
        arPoints(5).X = 501 : arPoints(5).Y = 391
        arPoints(6).X = 499 : arPoints(6).Y = 395
        arPoints(7).X = 490 : arPoints(7).Y = 391
        arPoints(8).X = 496 : arPoints(8).Y = 379
        arPoints(9).X = 502 : arPoints(9).Y = 366
        arPoints(10).X = 505 : arPoints(10).Y = 355
        arPoints(11).X = 509 : arPoints(11).Y = 341
        arPoints(12).X = 510 : arPoints(12).Y = 332

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "D10")

        '------------------------------------------------ S10

        arPoints(0).X = 507 : arPoints(0).Y = 331
        ' The blank lines set apart three groups: entries 0–6, which run the outer arc to the
        ' corner (426,360); entries 7–11 on the inner side; and entry 12, which repeats the start
        ' (507,331).
        arPoints(1).X = 505 : arPoints(1).Y = 339
        arPoints(2).X = 502 : arPoints(2).Y = 352
        arPoints(3).X = 498 : arPoints(3).Y = 364
        arPoints(4).X = 492 : arPoints(4).Y = 378
        arPoints(5).X = 486 : arPoints(5).Y = 390
        arPoints(6).X = 426 : arPoints(6).Y = 360

        arPoints(7).X = 429 : arPoints(7).Y = 356
        arPoints(8).X = 432 : arPoints(8).Y = 349
        arPoints(9).X = 435 : arPoints(9).Y = 340
        arPoints(10).X = 438 : arPoints(10).Y = 329
        arPoints(11).X = 439 : arPoints(11).Y = 321

        arPoints(12).X = 507 : arPoints(12).Y = 331

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S10")

        '--------------------------------------------- T10


        arPoints(0).X = 436 : arPoints(0).Y = 320
        ' Entry 11 (426,320) and entry 12 (436,320), which repeats the start, make the top of this
        ' band a straight horizontal edge at y 320.
        arPoints(1).X = 435 : arPoints(1).Y = 327
        arPoints(2).X = 432 : arPoints(2).Y = 336
        arPoints(3).X = 430 : arPoints(3).Y = 343
        arPoints(4).X = 427 : arPoints(4).Y = 349
        arPoints(5).X = 423 : arPoints(5).Y = 357
        arPoints(6).X = 415 : arPoints(6).Y = 353
        arPoints(7).X = 418 : arPoints(7).Y = 347
        arPoints(8).X = 420 : arPoints(8).Y = 341
        arPoints(9).X = 423 : arPoints(9).Y = 334
        arPoints(10).X = 425 : arPoints(10).Y = 329
        arPoints(11).X = 426 : arPoints(11).Y = 320
        arPoints(12).X = 436 : arPoints(12).Y = 320

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "T10")


        '----------------------------------------------- Single S10

        arPoints(0).X = 423 : arPoints(0).Y = 318
        ' The tip corners are (321,307) and (323,303), with entries 8–11 repeating the latter; the
        ' nearest B25 vertices, (317,306) and (319,296), lie a few pixels to the left.
        arPoints(1).X = 422 : arPoints(1).Y = 324
        arPoints(2).X = 420 : arPoints(2).Y = 332
        arPoints(3).X = 417 : arPoints(3).Y = 338
        arPoints(4).X = 415 : arPoints(4).Y = 345
        arPoints(5).X = 411 : arPoints(5).Y = 352
        arPoints(6).X = 321 : arPoints(6).Y = 307
        arPoints(7).X = 323 : arPoints(7).Y = 303
        arPoints(8).X = 323 : arPoints(8).Y = 303
        arPoints(9).X = 323 : arPoints(9).Y = 303
        arPoints(10).X = 323 : arPoints(10).Y = 303
        arPoints(11).X = 323 : arPoints(11).Y = 303
        arPoints(12).X = 423 : arPoints(12).Y = 318

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S10")

        '-------------------------------------------

        arPoints(0).X = 497 : arPoints(0).Y = 399
        ' The heading above names no label; the Add below registers this outline as D15. It spans
        ' x 451–497 and y 396–453, and entry 12 repeats the start.
        arPoints(1).X = 491 : arPoints(1).Y = 410
        arPoints(2).X = 485 : arPoints(2).Y = 418
        arPoints(3).X = 476 : arPoints(3).Y = 431
        arPoints(4).X = 468 : arPoints(4).Y = 441
        arPoints(5).X = 457 : arPoints(5).Y = 453
        arPoints(6).X = 451 : arPoints(6).Y = 446
        arPoints(7).X = 459 : arPoints(7).Y = 439
        arPoints(8).X = 467 : arPoints(8).Y = 429
        arPoints(9).X = 474 : arPoints(9).Y = 420
        arPoints(10).X = 481 : arPoints(10).Y = 411
        arPoints(11).X = 488 : arPoints(11).Y = 396
        arPoints(12).X = 497 : arPoints(12).Y = 399

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "D15")

        '-------------------------------- S15

        arPoints(0).X = 484 : arPoints(0).Y = 394
        ' Entries 10 and 11 share (424,364) and entry 12 repeats the start (484,394); the long
        ' side from (448,443) to (401,396) is the inner edge that borders T15.
        arPoints(1).X = 479 : arPoints(1).Y = 403
        arPoints(2).X = 474 : arPoints(2).Y = 411
        arPoints(3).X = 468 : arPoints(3).Y = 420
        arPoints(4).X = 460 : arPoints(4).Y = 430
        arPoints(5).X = 448 : arPoints(5).Y = 443
        arPoints(6).X = 401 : arPoints(6).Y = 396
        arPoints(7).X = 407 : arPoints(7).Y = 391
        arPoints(8).X = 411 : arPoints(8).Y = 385
        arPoints(9).X = 418 : arPoints(9).Y = 376
        arPoints(10).X = 424 : arPoints(10).Y = 364
        arPoints(11).X = 424 : arPoints(11).Y = 364
        arPoints(12).X = 484 : arPoints(12).Y = 394

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S15")

        '--------------------------------- T15

        arPoints(0).X = 421 : arPoints(0).Y = 362
        ' T15 spans x 392–421 and y 358–393; entry 12 returns to (421,362).
        arPoints(1).X = 418 : arPoints(1).Y = 367
        arPoints(2).X = 414 : arPoints(2).Y = 372
        arPoints(3).X = 410 : arPoints(3).Y = 378
        arPoints(4).X = 405 : arPoints(4).Y = 384
        arPoints(5).X = 398 : arPoints(5).Y = 393
        arPoints(6).X = 392 : arPoints(6).Y = 386
        arPoints(7).X = 397 : arPoints(7).Y = 382
        arPoints(8).X = 401 : arPoints(8).Y = 376
        arPoints(9).X = 405 : arPoints(9).Y = 372
        arPoints(10).X = 409 : arPoints(10).Y = 366
        arPoints(11).X = 412 : arPoints(11).Y = 358
        arPoints(12).X = 421 : arPoints(12).Y = 362


        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "T15")


        '----------------------------------

        arPoints(0).X = 409 : arPoints(0).Y = 356
        ' Entries 7–11 all hold (319,310), so the wedge ends at the short edge (317,314)–(319,310)
        ' beside B25's lower-right side.
        arPoints(1).X = 405 : arPoints(1).Y = 362
        arPoints(2).X = 402 : arPoints(2).Y = 367
        arPoints(3).X = 399 : arPoints(3).Y = 372
        arPoints(4).X = 395 : arPoints(4).Y = 376
        arPoints(5).X = 389 : arPoints(5).Y = 383
        arPoints(6).X = 317 : arPoints(6).Y = 314
        arPoints(7).X = 319 : arPoints(7).Y = 310
        arPoints(8).X = 319 : arPoints(8).Y = 310
        arPoints(9).X = 319 : arPoints(9).Y = 310
        arPoints(10).X = 319 : arPoints(10).Y = 310
        arPoints(11).X = 319 : arPoints(11).Y = 310
        arPoints(12).X = 409 : arPoints(12).Y = 356

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S15")


    End Sub


    ''' <summary>
    ''' Adds 16 outlines for 2, 17, 3 and 19 in the usual four-per-number pattern, placing them at
    ''' positions 33 to 48 in polygons. It uses its own local array, and as before every block
    ''' rewrites all thirteen entries before AddPolygon.
    ''' </summary>
    Private Sub sbMakeThePolygons3()

        Dim gp As Drawing2D.GraphicsPath
        Dim arPoints() As Point

        ReDim arPoints(12)

        '--------------------------------- D2

        arPoints(0).X = 455 : arPoints(0).Y = 456
        ' D2 spans x 396–455 and y 450–496; entry 12 returns to (455,456).
        arPoints(1).X = 443 : arPoints(1).Y = 467
        arPoints(2).X = 431 : arPoints(2).Y = 476
        arPoints(3).X = 422 : arPoints(3).Y = 483
        arPoints(4).X = 410 : arPoints(4).Y = 491
        arPoints(5).X = 401 : arPoints(5).Y = 496
        arPoints(6).X = 396 : arPoints(6).Y = 487
        arPoints(7).X = 406 : arPoints(7).Y = 482
        arPoints(8).X = 414 : arPoints(8).Y = 477
        arPoints(9).X = 426 : arPoints(9).Y = 469
        arPoints(10).X = 437 : arPoints(10).Y = 460
        arPoints(11).X = 448 : arPoints(11).Y = 450
        arPoints(12).X = 455 : arPoints(12).Y = 456

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "D2")


        '------------------------------------- S2

        arPoints(0).X = 445 : arPoints(0).Y = 447
        ' Entries 10 and 11 share (398,399) and entry 12 repeats (445,447), so the piece has
        ' eleven distinct corners.
        arPoints(1).X = 434 : arPoints(1).Y = 457
        arPoints(2).X = 423 : arPoints(2).Y = 466
        arPoints(3).X = 413 : arPoints(3).Y = 473
        arPoints(4).X = 402 : arPoints(4).Y = 480
        arPoints(5).X = 395 : arPoints(5).Y = 484
        arPoints(6).X = 365 : arPoints(6).Y = 424
        arPoints(7).X = 373 : arPoints(7).Y = 420
        arPoints(8).X = 383 : arPoints(8).Y = 413
        arPoints(9).X = 390 : arPoints(9).Y = 407
        arPoints(10).X = 398 : arPoints(10).Y = 399
        arPoints(11).X = 398 : arPoints(11).Y = 399
        arPoints(12).X = 445 : arPoints(12).Y = 447

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S2")

        '----------------------------- T2

        arPoints(0).X = 395 : arPoints(0).Y = 396
        ' T2 spans x 359–395 and y 390–420; entry 12 returns to the start.
        arPoints(1).X = 390 : arPoints(1).Y = 401
        arPoints(2).X = 384 : arPoints(2).Y = 406
        arPoints(3).X = 375 : arPoints(3).Y = 413
        arPoints(4).X = 367 : arPoints(4).Y = 418
        arPoints(5).X = 364 : arPoints(5).Y = 420
        arPoints(6).X = 359 : arPoints(6).Y = 411
        arPoints(7).X = 365 : arPoints(7).Y = 408
        arPoints(8).X = 371 : arPoints(8).Y = 404
        arPoints(9).X = 377 : arPoints(9).Y = 400
        arPoints(10).X = 384 : arPoints(10).Y = 394
        arPoints(11).X = 388 : arPoints(11).Y = 390
        arPoints(12).X = 395 : arPoints(12).Y = 396

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "T2")

        '----------------------------------- double S2

        arPoints(0).X = 386 : arPoints(0).Y = 387
        ' Whatever its heading says, this path is registered under the label S2, which gives S2
        ' its second region. Entries 5–8 hold (310,318) and entries 9–11 hold (314,316), so the
        ' tip is a short step close to B25's lower edge, whose bottom vertices sit at y 317.
        arPoints(1).X = 379 : arPoints(1).Y = 393
        arPoints(2).X = 374 : arPoints(2).Y = 398
        arPoints(3).X = 366 : arPoints(3).Y = 403
        arPoints(4).X = 357 : arPoints(4).Y = 408
        arPoints(5).X = 310 : arPoints(5).Y = 318
        arPoints(6).X = 310 : arPoints(6).Y = 318
        arPoints(7).X = 310 : arPoints(7).Y = 318
        arPoints(8).X = 310 : arPoints(8).Y = 318
        arPoints(9).X = 314 : arPoints(9).Y = 316
        arPoints(10).X = 314 : arPoints(10).Y = 316
        arPoints(11).X = 314 : arPoints(11).Y = 316
        arPoints(12).X = 386 : arPoints(12).Y = 387

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S2")

        '----------------------------------- D17

        arPoints(0).X = 397 : arPoints(0).Y = 498
        ' D17 spans x 334–397 and y 490–519; entry 12 returns to the start.
        arPoints(1).X = 386 : arPoints(1).Y = 503
        arPoints(2).X = 373 : arPoints(2).Y = 508
        arPoints(3).X = 361 : arPoints(3).Y = 512
        arPoints(4).X = 345 : arPoints(4).Y = 516
        arPoints(5).X = 335 : arPoints(5).Y = 519
        arPoints(6).X = 334 : arPoints(6).Y = 509
        arPoints(7).X = 344 : arPoints(7).Y = 508
        arPoints(8).X = 354 : arPoints(8).Y = 505
        arPoints(9).X = 363 : arPoints(9).Y = 502
        arPoints(10).X = 376 : arPoints(10).Y = 498
        arPoints(11).X = 393 : arPoints(11).Y = 490
        arPoints(12).X = 397 : arPoints(12).Y = 498

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "D17")

        '------------------------------------ S17

        arPoints(0).X = 390 : arPoints(0).Y = 486
        ' The outline follows the outer arc through entries 0–5, then a side in to (323,438) and
        ' the inner arc out to (360,427); entry 12 repeats the start (390,486).
        arPoints(1).X = 381 : arPoints(1).Y = 490
        arPoints(2).X = 371 : arPoints(2).Y = 494
        arPoints(3).X = 359 : arPoints(3).Y = 498
        arPoints(4).X = 349 : arPoints(4).Y = 501
        arPoints(5).X = 333 : arPoints(5).Y = 505
        arPoints(6).X = 323 : arPoints(6).Y = 438
        arPoints(7).X = 331 : arPoints(7).Y = 436
        arPoints(8).X = 338 : arPoints(8).Y = 434
        arPoints(9).X = 348 : arPoints(9).Y = 431
        arPoints(10).X = 356 : arPoints(10).Y = 429
        arPoints(11).X = 360 : arPoints(11).Y = 427
        arPoints(12).X = 390 : arPoints(12).Y = 486

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S17")

        '--------------------------------- T17

        arPoints(0).X = 359 : arPoints(0).Y = 422
        ' T17 spans x 321–359 and y 414–434 and sits between the two S17 pieces.
        arPoints(1).X = 352 : arPoints(1).Y = 425
        arPoints(2).X = 345 : arPoints(2).Y = 428
        arPoints(3).X = 338 : arPoints(3).Y = 430
        arPoints(4).X = 331 : arPoints(4).Y = 432
        arPoints(5).X = 322 : arPoints(5).Y = 434
        arPoints(6).X = 321 : arPoints(6).Y = 426
        arPoints(7).X = 329 : arPoints(7).Y = 424
        arPoints(8).X = 337 : arPoints(8).Y = 422
        arPoints(9).X = 344 : arPoints(9).Y = 419
        arPoints(10).X = 350 : arPoints(10).Y = 417
        arPoints(11).X = 355 : arPoints(11).Y = 414
        arPoints(12).X = 359 : arPoints(12).Y = 422

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "T17")

        '----------------------------------------

        arPoints(0).X = 353 : arPoints(0).Y = 411
        ' Entries 6–9 hold (304,322) and entries 10–11 hold (308,321), so the wedge ends in a
        ' short edge just below B25's bottom vertices (302,317) and (294,317).
        arPoints(1).X = 347 : arPoints(1).Y = 413
        arPoints(2).X = 340 : arPoints(2).Y = 416
        arPoints(3).X = 334 : arPoints(3).Y = 418
        arPoints(4).X = 328 : arPoints(4).Y = 420
        arPoints(5).X = 320 : arPoints(5).Y = 422
        arPoints(6).X = 304 : arPoints(6).Y = 322
        arPoints(7).X = 304 : arPoints(7).Y = 322
        arPoints(8).X = 304 : arPoints(8).Y = 322
        arPoints(9).X = 304 : arPoints(9).Y = 322
        arPoints(10).X = 308 : arPoints(10).Y = 321
        arPoints(11).X = 308 : arPoints(11).Y = 321
        arPoints(12).X = 353 : arPoints(12).Y = 411

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S17")



        '---------------------------------  D3

        arPoints(0).X = 331 : arPoints(0).Y = 520
        ' Entries 11 and 12 both repeat the start (331,520); D3 spans x 264–331 and y 510–522.
        arPoints(1).X = 318 : arPoints(1).Y = 521
        arPoints(2).X = 301 : arPoints(2).Y = 522
        arPoints(3).X = 284 : arPoints(3).Y = 522
        arPoints(4).X = 271 : arPoints(4).Y = 521
        arPoints(5).X = 264 : arPoints(5).Y = 520
        arPoints(6).X = 266 : arPoints(6).Y = 510
        arPoints(7).X = 284 : arPoints(7).Y = 513
        arPoints(8).X = 302 : arPoints(8).Y = 513
        arPoints(9).X = 315 : arPoints(9).Y = 512
        arPoints(10).X = 329 : arPoints(10).Y = 510
        arPoints(11).X = 331 : arPoints(11).Y = 520
        arPoints(12).X = 331 : arPoints(12).Y = 520

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "D3")

        '---------------------------------- S3

        arPoints(0).X = 329 : arPoints(0).Y = 506
        ' Entries 8 and 9 share (305,441), and entries 11 and 12 repeat the start (329,506), which
        ' leaves ten distinct corners.
        arPoints(1).X = 312 : arPoints(1).Y = 508
        arPoints(2).X = 299 : arPoints(2).Y = 509
        arPoints(3).X = 281 : arPoints(3).Y = 509
        arPoints(4).X = 267 : arPoints(4).Y = 507
        arPoints(5).X = 277 : arPoints(5).Y = 440
        arPoints(6).X = 289 : arPoints(6).Y = 441
        arPoints(7).X = 295 : arPoints(7).Y = 441
        arPoints(8).X = 305 : arPoints(8).Y = 441
        arPoints(9).X = 305 : arPoints(9).Y = 441
        arPoints(10).X = 319 : arPoints(10).Y = 440
        arPoints(11).X = 329 : arPoints(11).Y = 506
        arPoints(12).X = 329 : arPoints(12).Y = 506

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S3")

        '------------------------------------ T3


        arPoints(0).X = 316 : arPoints(0).Y = 426
        ' T3 spans x 278–318 and y 426–437; entries 11 and 12 repeat the start.
        arPoints(1).X = 318 : arPoints(1).Y = 435
        arPoints(2).X = 309 : arPoints(2).Y = 437
        arPoints(3).X = 302 : arPoints(3).Y = 437
        arPoints(4).X = 293 : arPoints(4).Y = 437
        arPoints(5).X = 278 : arPoints(5).Y = 436
        arPoints(6).X = 279 : arPoints(6).Y = 426
        arPoints(7).X = 286 : arPoints(7).Y = 427
        arPoints(8).X = 295 : arPoints(8).Y = 427
        arPoints(9).X = 308 : arPoints(9).Y = 427
        arPoints(10).X = 313 : arPoints(10).Y = 426
        arPoints(11).X = 316 : arPoints(11).Y = 426
        arPoints(12).X = 316 : arPoints(12).Y = 426

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "T3")

        '--------------------------------

        arPoints(0).X = 316 : arPoints(0).Y = 423
        ' Entries 6–11 all hold (300,321), so the tip is the short edge (296,321)–(300,321), four
        ' pixels below the lowest B25 vertices at y 317. A press in that strip, such as (298,319),
        ' matches no path and reports "0".
        arPoints(1).X = 304 : arPoints(1).Y = 423
        arPoints(2).X = 293 : arPoints(2).Y = 424
        arPoints(3).X = 286 : arPoints(3).Y = 423
        arPoints(4).X = 280 : arPoints(4).Y = 423
        arPoints(5).X = 296 : arPoints(5).Y = 321
        arPoints(6).X = 300 : arPoints(6).Y = 321
        arPoints(7).X = 300 : arPoints(7).Y = 321
        arPoints(8).X = 300 : arPoints(8).Y = 321
        arPoints(9).X = 300 : arPoints(9).Y = 321
        arPoints(10).X = 300 : arPoints(10).Y = 321
        arPoints(11).X = 300 : arPoints(11).Y = 321
        arPoints(12).X = 316 : arPoints(12).Y = 423

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S3")


        ' D19

        arPoints(0).X = 262 : arPoints(0).Y = 510
        ' D19 spans x 198–262 and y 491–519; entry 12 repeats the start (262,510).
        arPoints(1).X = 261 : arPoints(1).Y = 519

        arPoints(2).X = 250 : arPoints(2).Y = 517

        arPoints(3).X = 240 : arPoints(3).Y = 515
        arPoints(4).X = 231 : arPoints(4).Y = 512
        arPoints(5).X = 221 : arPoints(5).Y = 509

        arPoints(6).X = 208 : arPoints(6).Y = 504
        arPoints(7).X = 198 : arPoints(7).Y = 499
        arPoints(8).X = 202 : arPoints(8).Y = 491

        arPoints(9).X = 220 : arPoints(9).Y = 500

        arPoints(10).X = 242 : arPoints(10).Y = 507
        arPoints(11).X = 249 : arPoints(11).Y = 508

        arPoints(12).X = 262 : arPoints(12).Y = 510

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "D19")

        '------------------------------------------------------------------


        arPoints(0).X = 274 : arPoints(0).Y = 438
        ' The outline starts at its inner corner (274,438) rather than on the outer arc, which
        ' does not change the filled area. Entries 9–11 hold (262,437) and entry 12 returns to the
        ' start.
        arPoints(1).X = 262 : arPoints(1).Y = 506
        arPoints(2).X = 249 : arPoints(2).Y = 503
        arPoints(3).X = 232 : arPoints(3).Y = 498
        arPoints(4).X = 217 : arPoints(4).Y = 492
        arPoints(5).X = 205 : arPoints(5).Y = 487
        arPoints(6).X = 236 : arPoints(6).Y = 427
        arPoints(7).X = 244 : arPoints(7).Y = 431
        arPoints(8).X = 252 : arPoints(8).Y = 434
        arPoints(9).X = 262 : arPoints(9).Y = 437
        arPoints(10).X = 262 : arPoints(10).Y = 437
        arPoints(11).X = 262 : arPoints(11).Y = 437
        arPoints(12).X = 274 : arPoints(12).Y = 438

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S19")



        '----------------------------------

        arPoints(0).X = 276 : arPoints(0).Y = 426
        ' T19 spans x 238–276 and y 415–434; entry 12 returns to the start.
        arPoints(1).X = 275 : arPoints(1).Y = 434
        arPoints(2).X = 269 : arPoints(2).Y = 433
        arPoints(3).X = 259 : arPoints(3).Y = 431
        arPoints(4).X = 251 : arPoints(4).Y = 428
        arPoints(5).X = 245 : arPoints(5).Y = 426
        arPoints(6).X = 238 : arPoints(6).Y = 423
        arPoints(7).X = 242 : arPoints(7).Y = 415
        arPoints(8).X = 246 : arPoints(8).Y = 417
        arPoints(9).X = 251 : arPoints(9).Y = 419
        arPoints(10).X = 260 : arPoints(10).Y = 422
        arPoints(11).X = 266 : arPoints(11).Y = 424
        arPoints(12).X = 276 : arPoints(12).Y = 426

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "T19")

        '-----------------------------------


        arPoints(0).X = 276 : arPoints(0).Y = 421
        ' Entries 7–11 all hold (292,322), so the wedge ends at the short edge
        ' (290,321)–(292,322), below B25's lower-left vertex (294,317).
        arPoints(1).X = 269 : arPoints(1).Y = 420
        arPoints(2).X = 263 : arPoints(2).Y = 418
        arPoints(3).X = 257 : arPoints(3).Y = 416
        arPoints(4).X = 251 : arPoints(4).Y = 414
        arPoints(5).X = 245 : arPoints(5).Y = 411
        arPoints(6).X = 290 : arPoints(6).Y = 321
        arPoints(7).X = 292 : arPoints(7).Y = 322
        arPoints(8).X = 292 : arPoints(8).Y = 322
        arPoints(9).X = 292 : arPoints(9).Y = 322
        arPoints(10).X = 292 : arPoints(10).Y = 322
        arPoints(11).X = 292 : arPoints(11).Y = 322
        arPoints(12).X = 276 : arPoints(12).Y = 421

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S19")

    End Sub

    ''' <summary>
    ''' Adds 16 outlines for 7, 16, 8 and 11 at positions 49 to 64 in polygons, again with its own
    ''' 13-point array filled completely for each block.
    ''' </summary>
    Private Sub sbMakeThePolygons4()

        Dim gp As Drawing2D.GraphicsPath
        Dim arPoints() As Point
        ReDim arPoints(12)

        '------------------------------------------------ D7

        arPoints(0).X = 194 : arPoints(0).Y = 497
        ' D7 spans x 142–198 and y 452–497; entry 12 returns to the start (194,497).
        arPoints(1).X = 180 : arPoints(1).Y = 489
        arPoints(2).X = 167 : arPoints(2).Y = 480
        arPoints(3).X = 153 : arPoints(3).Y = 469
        arPoints(4).X = 142 : arPoints(4).Y = 459
        arPoints(5).X = 148 : arPoints(5).Y = 452
        arPoints(6).X = 157 : arPoints(6).Y = 461
        arPoints(7).X = 166 : arPoints(7).Y = 468
        arPoints(8).X = 175 : arPoints(8).Y = 475
        arPoints(9).X = 183 : arPoints(9).Y = 480
        arPoints(10).X = 193 : arPoints(10).Y = 486
        arPoints(11).X = 198 : arPoints(11).Y = 488
        arPoints(12).X = 194 : arPoints(12).Y = 497

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "D7")


        '----------------------------------------- S7

        arPoints(0).X = 200 : arPoints(0).Y = 485
        ' Entries 11 and 12 repeat the start (200,485); the outer arc uses only entries 0–3 before
        ' the side in to (199,401).
        arPoints(1).X = 181 : arPoints(1).Y = 474
        arPoints(2).X = 163 : arPoints(2).Y = 461
        arPoints(3).X = 151 : arPoints(3).Y = 450
        arPoints(4).X = 199 : arPoints(4).Y = 401
        arPoints(5).X = 204 : arPoints(5).Y = 406
        arPoints(6).X = 210 : arPoints(6).Y = 411
        arPoints(7).X = 214 : arPoints(7).Y = 414
        arPoints(8).X = 220 : arPoints(8).Y = 418
        arPoints(9).X = 226 : arPoints(9).Y = 422
        arPoints(10).X = 232 : arPoints(10).Y = 425
        arPoints(11).X = 200 : arPoints(11).Y = 485
        arPoints(12).X = 200 : arPoints(12).Y = 485

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S7")

        ' 7 black thin

        arPoints(0).X = 238 : arPoints(0).Y = 412
        ' The heading above is not a label; this path is registered as T7. It spans x 203–238 and
        ' y 392–421.
        arPoints(1).X = 233 : arPoints(1).Y = 421
        arPoints(2).X = 225 : arPoints(2).Y = 416
        arPoints(3).X = 215 : arPoints(3).Y = 409
        arPoints(4).X = 207 : arPoints(4).Y = 403
        arPoints(5).X = 203 : arPoints(5).Y = 399
        arPoints(6).X = 209 : arPoints(6).Y = 392
        arPoints(7).X = 213 : arPoints(7).Y = 396
        arPoints(8).X = 218 : arPoints(8).Y = 400
        arPoints(9).X = 223 : arPoints(9).Y = 404
        arPoints(10).X = 228 : arPoints(10).Y = 407
        arPoints(11).X = 232 : arPoints(11).Y = 410
        arPoints(12).X = 238 : arPoints(12).Y = 412

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "T7")

        '---------------------------------------- 7 black fat

        arPoints(0).X = 240 : arPoints(0).Y = 410
        ' Entries 5–11 all hold (287,318), so only six corners are real. The tip is the short edge
        ' (285,316)–(287,318), near B25's lower-left side through (287,313).
        arPoints(1).X = 230 : arPoints(1).Y = 404
        arPoints(2).X = 221 : arPoints(2).Y = 397
        arPoints(3).X = 212 : arPoints(3).Y = 389
        arPoints(4).X = 285 : arPoints(4).Y = 316
        arPoints(5).X = 287 : arPoints(5).Y = 318
        arPoints(6).X = 287 : arPoints(6).Y = 318
        arPoints(7).X = 287 : arPoints(7).Y = 318
        arPoints(8).X = 287 : arPoints(8).Y = 318
        arPoints(9).X = 287 : arPoints(9).Y = 318
        arPoints(10).X = 287 : arPoints(10).Y = 318
        arPoints(11).X = 287 : arPoints(11).Y = 318
        arPoints(12).X = 240 : arPoints(12).Y = 410

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S7")

        ' --------------------------------------- 16 red

        arPoints(0).X = 100 : arPoints(0).Y = 403
        ' This path is registered as D16. It spans x 100–144 and y 399–455, and entry 12 returns
        ' to the start.
        arPoints(1).X = 106 : arPoints(1).Y = 412

        arPoints(2).X = 113 : arPoints(2).Y = 423
        arPoints(3).X = 120 : arPoints(3).Y = 432
        arPoints(4).X = 127 : arPoints(4).Y = 442
        arPoints(5).X = 138 : arPoints(5).Y = 455
        arPoints(6).X = 144 : arPoints(6).Y = 449
        arPoints(7).X = 136 : arPoints(7).Y = 440
        arPoints(8).X = 127 : arPoints(8).Y = 428
        arPoints(9).X = 117 : arPoints(9).Y = 414
        arPoints(10).X = 111 : arPoints(10).Y = 405
        arPoints(11).X = 109 : arPoints(11).Y = 399
        arPoints(12).X = 100 : arPoints(12).Y = 403

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "D16")

        '---------------------------------------

        arPoints(0).X = 147 : arPoints(0).Y = 445
        ' Entries 11 and 12 repeat the start (147,445); the outer side uses entries 0–4, down to
        ' (113,398).
        arPoints(1).X = 139 : arPoints(1).Y = 435
        arPoints(2).X = 129 : arPoints(2).Y = 423
        arPoints(3).X = 122 : arPoints(3).Y = 412
        arPoints(4).X = 113 : arPoints(4).Y = 398
        arPoints(5).X = 173 : arPoints(5).Y = 367
        arPoints(6).X = 176 : arPoints(6).Y = 373
        arPoints(7).X = 181 : arPoints(7).Y = 380
        arPoints(8).X = 186 : arPoints(8).Y = 387
        arPoints(9).X = 192 : arPoints(9).Y = 394
        arPoints(10).X = 196 : arPoints(10).Y = 398
        arPoints(11).X = 147 : arPoints(11).Y = 445
        arPoints(12).X = 147 : arPoints(12).Y = 445

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S16")

        '------------------------------------- T16

        arPoints(0).X = 199 : arPoints(0).Y = 395
        ' T16 spans x 177–206 and y 360–395 and sits between the two S16 pieces.
        arPoints(1).X = 195 : arPoints(1).Y = 389
        arPoints(2).X = 189 : arPoints(2).Y = 382
        arPoints(3).X = 184 : arPoints(3).Y = 375
        arPoints(4).X = 179 : arPoints(4).Y = 367
        arPoints(5).X = 177 : arPoints(5).Y = 364
        arPoints(6).X = 185 : arPoints(6).Y = 360
        arPoints(7).X = 188 : arPoints(7).Y = 365
        arPoints(8).X = 193 : arPoints(8).Y = 373
        arPoints(9).X = 197 : arPoints(9).Y = 379
        arPoints(10).X = 201 : arPoints(10).Y = 384
        arPoints(11).X = 206 : arPoints(11).Y = 388
        arPoints(12).X = 199 : arPoints(12).Y = 395

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "T16")


        '-------------------------------

        arPoints(0).X = 209 : arPoints(0).Y = 385
        ' Entries 5–11 all hold (281,315), so the wedge ends at the edge (278,311)–(281,315), just
        ' left of B25's vertices (282,306) and (287,313).
        arPoints(1).X = 202 : arPoints(1).Y = 377
        arPoints(2).X = 195 : arPoints(2).Y = 367
        arPoints(3).X = 190 : arPoints(3).Y = 358
        arPoints(4).X = 278 : arPoints(4).Y = 311
        arPoints(5).X = 281 : arPoints(5).Y = 315
        arPoints(6).X = 281 : arPoints(6).Y = 315
        arPoints(7).X = 281 : arPoints(7).Y = 315
        arPoints(8).X = 281 : arPoints(8).Y = 315
        arPoints(9).X = 281 : arPoints(9).Y = 315
        arPoints(10).X = 281 : arPoints(10).Y = 315
        arPoints(11).X = 281 : arPoints(11).Y = 315
        arPoints(12).X = 209 : arPoints(12).Y = 385

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S16")

        '------------------------------------------------- D8

        arPoints(0).X = 98 : arPoints(0).Y = 398
        ' D8 spans x 78–106 and y 334–398; entry 12 returns to (98,398).
        arPoints(1).X = 92 : arPoints(1).Y = 387
        arPoints(2).X = 87 : arPoints(2).Y = 372
        arPoints(3).X = 82 : arPoints(3).Y = 356
        arPoints(4).X = 78 : arPoints(4).Y = 336
        arPoints(5).X = 87 : arPoints(5).Y = 334
        arPoints(6).X = 89 : arPoints(6).Y = 346
        arPoints(7).X = 92 : arPoints(7).Y = 358
        arPoints(8).X = 95 : arPoints(8).Y = 369
        arPoints(9).X = 98 : arPoints(9).Y = 377
        arPoints(10).X = 101 : arPoints(10).Y = 385
        arPoints(11).X = 106 : arPoints(11).Y = 394
        arPoints(12).X = 98 : arPoints(12).Y = 398

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "D8")

        '------------------------------------------------ S8     

        arPoints(0).X = 110 : arPoints(0).Y = 393
        ' Entries 8–11 hold (171,362), leaving nine distinct corners; entry 12 repeats the start
        ' (110,393).
        arPoints(1).X = 104 : arPoints(1).Y = 380
        arPoints(2).X = 96 : arPoints(2).Y = 358
        arPoints(3).X = 91 : arPoints(3).Y = 334
        arPoints(4).X = 159 : arPoints(4).Y = 323
        arPoints(5).X = 161 : arPoints(5).Y = 333
        arPoints(6).X = 163 : arPoints(6).Y = 343
        arPoints(7).X = 166 : arPoints(7).Y = 352
        arPoints(8).X = 171 : arPoints(8).Y = 362
        arPoints(9).X = 171 : arPoints(9).Y = 362
        arPoints(10).X = 171 : arPoints(10).Y = 362
        arPoints(11).X = 171 : arPoints(11).Y = 362
        arPoints(12).X = 110 : arPoints(12).Y = 393

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S8")

        '-------------------------------------------------------- T8

        arPoints(0).X = 174 : arPoints(0).Y = 360
        ' Entries 9–11 hold (183,355) and entry 12 returns to (174,360); T8 spans x 162–183 and y
        ' 321–360.
        arPoints(1).X = 170 : arPoints(1).Y = 350
        arPoints(2).X = 166 : arPoints(2).Y = 339
        arPoints(3).X = 162 : arPoints(3).Y = 323
        arPoints(4).X = 172 : arPoints(4).Y = 321
        arPoints(5).X = 173 : arPoints(5).Y = 329
        arPoints(6).X = 175 : arPoints(6).Y = 336
        arPoints(7).X = 178 : arPoints(7).Y = 344
        arPoints(8).X = 180 : arPoints(8).Y = 350
        arPoints(9).X = 183 : arPoints(9).Y = 355
        arPoints(10).X = 183 : arPoints(10).Y = 355
        arPoints(11).X = 183 : arPoints(11).Y = 355
        arPoints(12).X = 174 : arPoints(12).Y = 360

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "T8")      

        '------------------------------------------------------ S8 

        arPoints(0).X = 187 : arPoints(0).Y = 354
        ' Entries 4–9 hold (277,303) and entries 10–11 hold (277,307). The tip is therefore a
        ' vertical edge at x 277 from y 303 to 307, three pixels left of B25's vertex (280,299).
        arPoints(1).X = 182 : arPoints(1).Y = 344
        arPoints(2).X = 179 : arPoints(2).Y = 333
        arPoints(3).X = 176 : arPoints(3).Y = 321
        arPoints(4).X = 277 : arPoints(4).Y = 303
        arPoints(5).X = 277 : arPoints(5).Y = 303
        arPoints(6).X = 277 : arPoints(6).Y = 303
        arPoints(7).X = 277 : arPoints(7).Y = 303
        arPoints(8).X = 277 : arPoints(8).Y = 303
        arPoints(9).X = 277 : arPoints(9).Y = 303
        arPoints(10).X = 277 : arPoints(10).Y = 307
        arPoints(11).X = 277 : arPoints(11).Y = 307
        arPoints(12).X = 187 : arPoints(12).Y = 354
        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S8")

        '------------------------------------------------- D11


        arPoints(0).X = 77 : arPoints(0).Y = 331
        ' Entries 10 and 11 share (86,330) and entry 12 returns to (77,331); D11 spans x 75–86 and
        ' y 267–331.
        arPoints(1).X = 76 : arPoints(1).Y = 319
        arPoints(2).X = 75 : arPoints(2).Y = 304
        arPoints(3).X = 76 : arPoints(3).Y = 290
        arPoints(4).X = 78 : arPoints(4).Y = 267
        arPoints(5).X = 86 : arPoints(5).Y = 268
        arPoints(6).X = 85 : arPoints(6).Y = 276
        arPoints(7).X = 84 : arPoints(7).Y = 292
        arPoints(8).X = 84 : arPoints(8).Y = 308
        arPoints(9).X = 85 : arPoints(9).Y = 322
        arPoints(10).X = 86 : arPoints(10).Y = 330
        arPoints(11).X = 86 : arPoints(11).Y = 330
        arPoints(12).X = 77 : arPoints(12).Y = 331

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "D11")

        '------------------------------------------------------ S11

        arPoints(0).X = 91 : arPoints(0).Y = 329
        ' Entries 10 and 11 hold (156,318), one pixel left of entry 9 (157,318), so the inner side
        ' ends in a one-pixel step before closing back to (91,329).
        arPoints(1).X = 89 : arPoints(1).Y = 314
        arPoints(2).X = 89 : arPoints(2).Y = 294
        arPoints(3).X = 90 : arPoints(3).Y = 281
        arPoints(4).X = 91 : arPoints(4).Y = 270
        arPoints(5).X = 158 : arPoints(5).Y = 279
        arPoints(6).X = 157 : arPoints(6).Y = 288
        arPoints(7).X = 157 : arPoints(7).Y = 296
        arPoints(8).X = 157 : arPoints(8).Y = 308
        arPoints(9).X = 157 : arPoints(9).Y = 318
        arPoints(10).X = 156 : arPoints(10).Y = 318
        arPoints(11).X = 156 : arPoints(11).Y = 318
        arPoints(12).X = 91 : arPoints(12).Y = 329

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S11")

        '------------------------------------------------ T11

        arPoints(0).X = 162 : arPoints(0).Y = 318
        ' T11 spans x 161–171 and y 280–318; entries 10 and 11 share (170,316).
        arPoints(1).X = 161 : arPoints(1).Y = 307
        arPoints(2).X = 161 : arPoints(2).Y = 296
        arPoints(3).X = 162 : arPoints(3).Y = 286
        arPoints(4).X = 163 : arPoints(4).Y = 280
        arPoints(5).X = 171 : arPoints(5).Y = 281
        arPoints(6).X = 170 : arPoints(6).Y = 288
        arPoints(7).X = 169 : arPoints(7).Y = 296
        arPoints(8).X = 169 : arPoints(8).Y = 307
        arPoints(9).X = 170 : arPoints(9).Y = 316
        arPoints(10).X = 170 : arPoints(10).Y = 316
        arPoints(11).X = 170 : arPoints(11).Y = 316
        arPoints(12).X = 162 : arPoints(12).Y = 318

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "T11")

        '---------------------------------------------- S11 

        arPoints(0).X = 175 : arPoints(0).Y = 316
        ' Entries 4–9 hold (275,296) and entries 10–11 hold (275,299), so the tip is a vertical
        ' edge at x 275, y 296–299, left of B25's vertex (280,299).
        arPoints(1).X = 174 : arPoints(1).Y = 305
        arPoints(2).X = 174 : arPoints(2).Y = 294
        arPoints(3).X = 176 : arPoints(3).Y = 283
        arPoints(4).X = 275 : arPoints(4).Y = 296
        arPoints(5).X = 275 : arPoints(5).Y = 296
        arPoints(6).X = 275 : arPoints(6).Y = 296
        arPoints(7).X = 275 : arPoints(7).Y = 296
        arPoints(8).X = 275 : arPoints(8).Y = 296
        arPoints(9).X = 275 : arPoints(9).Y = 296
        arPoints(10).X = 275 : arPoints(10).Y = 299
        arPoints(11).X = 275 : arPoints(11).Y = 299
        arPoints(12).X = 175 : arPoints(12).Y = 316

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S11")

    End Sub

    ''' <summary>
    ''' Adds the last 18 outlines: 14, 9, 12 and 5 in the usual four-per-number pattern at positions
    ''' 65 to 80, then B50 and B25 at positions 81 and 82. B25 needs fourteen vertices, so it gets
    ''' its own array instead of the 13-point one.
    ''' </summary>
    Private Sub sbMakeThePolygons5()

        Dim gp As Drawing2D.GraphicsPath
        Dim arPoints() As Point
        ReDim arPoints(12)
        ' Fourteen Points, indexes 0 to 13, all used for the B25 outline.
        Dim arBullPoints(13) As Point

        '----------------------- D14
        arPoints(0).X = 79 : arPoints(0).Y = 262
        ' Entries 10 and 11 share (88,263) and entry 12 returns to (79,262); D14 spans x 79–108
        ' and y 200–263.
        arPoints(1).X = 82 : arPoints(1).Y = 249
        arPoints(2).X = 85 : arPoints(2).Y = 237
        arPoints(3).X = 90 : arPoints(3).Y = 224
        arPoints(4).X = 100 : arPoints(4).Y = 200
        arPoints(5).X = 108 : arPoints(5).Y = 203
        arPoints(6).X = 103 : arPoints(6).Y = 213
        arPoints(7).X = 98 : arPoints(7).Y = 226
        arPoints(8).X = 94 : arPoints(8).Y = 238
        arPoints(9).X = 91 : arPoints(9).Y = 250
        arPoints(10).X = 88 : arPoints(10).Y = 263
        arPoints(11).X = 88 : arPoints(11).Y = 263
        arPoints(12).X = 79 : arPoints(12).Y = 262

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "D14")


        '------------------------ S14

        arPoints(0).X = 92 : arPoints(0).Y = 265
        ' Entries 9–11 hold (160,274) and entry 12 repeats the start (92,265).
        arPoints(1).X = 96 : arPoints(1).Y = 247
        arPoints(2).X = 101 : arPoints(2).Y = 231
        arPoints(3).X = 106 : arPoints(3).Y = 217
        arPoints(4).X = 112 : arPoints(4).Y = 206
        arPoints(5).X = 172 : arPoints(5).Y = 236
        arPoints(6).X = 167 : arPoints(6).Y = 246
        arPoints(7).X = 165 : arPoints(7).Y = 253
        arPoints(8).X = 162 : arPoints(8).Y = 263
        arPoints(9).X = 160 : arPoints(9).Y = 274
        arPoints(10).X = 160 : arPoints(10).Y = 274
        arPoints(11).X = 160 : arPoints(11).Y = 274
        arPoints(12).X = 92 : arPoints(12).Y = 265

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S14")

        '---------------------------- T14

        arPoints(0).X = 176 : arPoints(0).Y = 238
        ' T14 spans x 163–184 and y 238–276; entries 11 and 12 repeat the start.
        arPoints(1).X = 184 : arPoints(1).Y = 241
        arPoints(2).X = 182 : arPoints(2).Y = 247
        arPoints(3).X = 179 : arPoints(3).Y = 253
        arPoints(4).X = 177 : arPoints(4).Y = 259
        arPoints(5).X = 175 : arPoints(5).Y = 266
        arPoints(6).X = 173 : arPoints(6).Y = 276
        arPoints(7).X = 163 : arPoints(7).Y = 274
        arPoints(8).X = 166 : arPoints(8).Y = 264
        arPoints(9).X = 169 : arPoints(9).Y = 255
        arPoints(10).X = 172 : arPoints(10).Y = 248
        arPoints(11).X = 176 : arPoints(11).Y = 238
        arPoints(12).X = 176 : arPoints(12).Y = 238

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "T14")

        '--------------------------------

        arPoints(0).X = 188 : arPoints(0).Y = 243
        ' Entries 5–8 hold (277,293) and entries 9–11 hold (278,288), so the tip is a short edge
        ' just left of B25's vertices (281,293) and (285,286).
        arPoints(1).X = 185 : arPoints(1).Y = 250
        arPoints(2).X = 182 : arPoints(2).Y = 257
        arPoints(3).X = 178 : arPoints(3).Y = 269
        arPoints(4).X = 176 : arPoints(4).Y = 277
        arPoints(5).X = 277 : arPoints(5).Y = 293
        arPoints(6).X = 277 : arPoints(6).Y = 293
        arPoints(7).X = 277 : arPoints(7).Y = 293
        arPoints(8).X = 277 : arPoints(8).Y = 293
        arPoints(9).X = 278 : arPoints(9).Y = 288
        arPoints(10).X = 278 : arPoints(10).Y = 288
        arPoints(11).X = 278 : arPoints(11).Y = 288
        arPoints(12).X = 188 : arPoints(12).Y = 243

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S14")

        '------------------------------- D9

        arPoints(0).X = 103 : arPoints(0).Y = 195
        ' D9 spans x 103–147 and y 143–198; entry 12 returns to (103,195).
        arPoints(1).X = 110 : arPoints(1).Y = 183
        arPoints(2).X = 118 : arPoints(2).Y = 171
        arPoints(3).X = 126 : arPoints(3).Y = 160
        arPoints(4).X = 141 : arPoints(4).Y = 143
        arPoints(5).X = 147 : arPoints(5).Y = 148
        arPoints(6).X = 138 : arPoints(6).Y = 157
        arPoints(7).X = 130 : arPoints(7).Y = 167
        arPoints(8).X = 124 : arPoints(8).Y = 176
        arPoints(9).X = 119 : arPoints(9).Y = 184
        arPoints(10).X = 115 : arPoints(10).Y = 189
        arPoints(11).X = 111 : arPoints(11).Y = 198
        arPoints(12).X = 103 : arPoints(12).Y = 195

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "D9")

        '------------------------------------ S9

        arPoints(0).X = 150 : arPoints(0).Y = 153
        ' Entries 9–11 hold (197,199) and entry 12 repeats the start (150,153). The blank line
        ' separates the outer side (entries 0–4) from the inner run (entries 5–11).
        arPoints(1).X = 142 : arPoints(1).Y = 162
        arPoints(2).X = 133 : arPoints(2).Y = 173
        arPoints(3).X = 126 : arPoints(3).Y = 184
        arPoints(4).X = 115 : arPoints(4).Y = 200

        arPoints(5).X = 175 : arPoints(5).Y = 230
        arPoints(6).X = 179 : arPoints(6).Y = 221
        arPoints(7).X = 186 : arPoints(7).Y = 211
        arPoints(8).X = 193 : arPoints(8).Y = 203
        arPoints(9).X = 197 : arPoints(9).Y = 199
        arPoints(10).X = 197 : arPoints(10).Y = 199
        arPoints(11).X = 197 : arPoints(11).Y = 199
        arPoints(12).X = 150 : arPoints(12).Y = 153


        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S9")

        '------------------------------------------ T9

        arPoints(0).X = 201 : arPoints(0).Y = 202
        ' Entries 6–8 all hold (178,232); T9 spans x 178–208 and y 202–236.
        arPoints(1).X = 208 : arPoints(1).Y = 208
        arPoints(2).X = 201 : arPoints(2).Y = 213
        arPoints(3).X = 197 : arPoints(3).Y = 219
        arPoints(4).X = 191 : arPoints(4).Y = 227
        arPoints(5).X = 186 : arPoints(5).Y = 236
        arPoints(6).X = 178 : arPoints(6).Y = 232
        arPoints(7).X = 178 : arPoints(7).Y = 232
        arPoints(8).X = 178 : arPoints(8).Y = 232
        arPoints(9).X = 183 : arPoints(9).Y = 225
        arPoints(10).X = 189 : arPoints(10).Y = 217
        arPoints(11).X = 196 : arPoints(11).Y = 208
        arPoints(12).X = 201 : arPoints(12).Y = 202

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "T9")

        '----------------------------------- S9

        arPoints(0).X = 210 : arPoints(0).Y = 212
        ' The vertices here run the other way round from the other inner pieces. Entry 1 goes
        ' straight to the tip (280,283), entries 2–5 hold (279,284), and entries 6–12 then walk
        ' the outer side back to (210,212). The filled shape does not depend on that direction.
        arPoints(1).X = 280 : arPoints(1).Y = 283
        arPoints(2).X = 279 : arPoints(2).Y = 284
        arPoints(3).X = 279 : arPoints(3).Y = 284
        arPoints(4).X = 279 : arPoints(4).Y = 284
        arPoints(5).X = 279 : arPoints(5).Y = 284
        arPoints(6).X = 191 : arPoints(6).Y = 239
        arPoints(7).X = 196 : arPoints(7).Y = 230
        arPoints(8).X = 200 : arPoints(8).Y = 224
        arPoints(9).X = 200 : arPoints(9).Y = 224
        arPoints(10).X = 200 : arPoints(10).Y = 224
        arPoints(11).X = 205 : arPoints(11).Y = 218

        arPoints(12).X = 210 : arPoints(12).Y = 212

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S9")

        ' D12

        arPoints(0).X = 145 : arPoints(0).Y = 139
        ' D12 spans x 145–202 and y 101–145; entry 12 returns to the start.
        arPoints(1).X = 151 : arPoints(1).Y = 145
        arPoints(2).X = 158 : arPoints(2).Y = 138
        arPoints(3).X = 165 : arPoints(3).Y = 132
        arPoints(4).X = 174 : arPoints(4).Y = 125
        arPoints(5).X = 187 : arPoints(5).Y = 117
        arPoints(6).X = 202 : arPoints(6).Y = 109
        arPoints(7).X = 198 : arPoints(7).Y = 101
        arPoints(8).X = 187 : arPoints(8).Y = 107

        arPoints(9).X = 178 : arPoints(9).Y = 113

        arPoints(10).X = 168 : arPoints(10).Y = 120

        arPoints(11).X = 159 : arPoints(11).Y = 127

        arPoints(12).X = 145 : arPoints(12).Y = 139

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "D12")

        ' S12

        arPoints(0).X = 154 : arPoints(0).Y = 149
        ' Entries 10 and 11 repeat the start (154,149), and entry 12 is (155,149), one pixel over,
        ' so the closing edge AddPolygon adds is one pixel long.
        arPoints(1).X = 202 : arPoints(1).Y = 196
        arPoints(2).X = 209 : arPoints(2).Y = 189
        arPoints(3).X = 221 : arPoints(3).Y = 180
        arPoints(4).X = 234 : arPoints(4).Y = 172
        arPoints(5).X = 204 : arPoints(5).Y = 113
        arPoints(6).X = 188 : arPoints(6).Y = 122
        arPoints(7).X = 178 : arPoints(7).Y = 129
        arPoints(8).X = 169 : arPoints(8).Y = 136
        arPoints(9).X = 162 : arPoints(9).Y = 142
        arPoints(10).X = 154 : arPoints(10).Y = 149
        arPoints(11).X = 154 : arPoints(11).Y = 149
        arPoints(12).X = 155 : arPoints(12).Y = 149


        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S12")

        'T12

        arPoints(0).X = 236 : arPoints(0).Y = 176
        ' T12 spans x 204–239 and y 176–205 and sits between the two S12 pieces.
        arPoints(1).X = 229 : arPoints(1).Y = 180
        arPoints(2).X = 223 : arPoints(2).Y = 184
        arPoints(3).X = 218 : arPoints(3).Y = 188
        arPoints(4).X = 209 : arPoints(4).Y = 195
        arPoints(5).X = 204 : arPoints(5).Y = 199
        arPoints(6).X = 210 : arPoints(6).Y = 205
        arPoints(7).X = 216 : arPoints(7).Y = 200
        arPoints(8).X = 224 : arPoints(8).Y = 194
        arPoints(9).X = 231 : arPoints(9).Y = 189
        arPoints(10).X = 234 : arPoints(10).Y = 187
        arPoints(11).X = 239 : arPoints(11).Y = 184
        arPoints(12).X = 236 : arPoints(12).Y = 176

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "T12")

        ' S12

        arPoints(0).X = 242 : arPoints(0).Y = 188
        ' Entries 7–11 all hold (287,278), so the tip is the edge (284,281)–(287,278), beside
        ' B25's vertices (285,286) and (292,280).
        arPoints(1).X = 237 : arPoints(1).Y = 191
        arPoints(2).X = 232 : arPoints(2).Y = 194
        arPoints(3).X = 225 : arPoints(3).Y = 199
        arPoints(4).X = 219 : arPoints(4).Y = 204
        arPoints(5).X = 214 : arPoints(5).Y = 209
        arPoints(6).X = 284 : arPoints(6).Y = 281
        arPoints(7).X = 287 : arPoints(7).Y = 278
        arPoints(8).X = 287 : arPoints(8).Y = 278
        arPoints(9).X = 287 : arPoints(9).Y = 278
        arPoints(10).X = 287 : arPoints(10).Y = 278
        arPoints(11).X = 287 : arPoints(11).Y = 278
        arPoints(12).X = 242 : arPoints(12).Y = 188

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S12")

        ' D5

        arPoints(0).X = 202 : arPoints(0).Y = 98

        ' D5 spans x 202–265 and y 78–106; entry 12 returns to (202,98).
        arPoints(1).X = 206 : arPoints(1).Y = 106

        arPoints(2).X = 218 : arPoints(2).Y = 100
        arPoints(3).X = 231 : arPoints(3).Y = 95
        arPoints(4).X = 242 : arPoints(4).Y = 91
        arPoints(5).X = 254 : arPoints(5).Y = 88
        arPoints(6).X = 265 : arPoints(6).Y = 86
        arPoints(7).X = 264 : arPoints(7).Y = 78
        arPoints(8).X = 253 : arPoints(8).Y = 81
        arPoints(9).X = 240 : arPoints(9).Y = 84
        arPoints(10).X = 230 : arPoints(10).Y = 87
        arPoints(11).X = 218 : arPoints(11).Y = 92
        arPoints(12).X = 202 : arPoints(12).Y = 98

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "D5")

        '---------------------------------- S5
        arPoints(0).X = 208 : arPoints(0).Y = 110
        ' Here the inner end comes first. Entry 1 (238,170) starts the inner side, which runs to
        ' (276,157) before the side back up to the outer arc; entry 12 repeats the start.
        arPoints(1).X = 238 : arPoints(1).Y = 170
        arPoints(2).X = 244 : arPoints(2).Y = 166
        arPoints(3).X = 255 : arPoints(3).Y = 162
        arPoints(4).X = 265 : arPoints(4).Y = 159
        arPoints(5).X = 276 : arPoints(5).Y = 157
        arPoints(6).X = 266 : arPoints(6).Y = 90
        arPoints(7).X = 256 : arPoints(7).Y = 93
        arPoints(8).X = 245 : arPoints(8).Y = 95
        arPoints(9).X = 234 : arPoints(9).Y = 99
        arPoints(10).X = 226 : arPoints(10).Y = 102
        arPoints(11).X = 217 : arPoints(11).Y = 106
        arPoints(12).X = 208 : arPoints(12).Y = 110

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S5")

        'T5

        arPoints(0).X = 240 : arPoints(0).Y = 174

        ' T5 spans x 240–277 and y 161–181; entries 11 and 12 repeat the start.
        arPoints(1).X = 244 : arPoints(1).Y = 181
        arPoints(2).X = 251 : arPoints(2).Y = 178
        arPoints(3).X = 257 : arPoints(3).Y = 175
        arPoints(4).X = 267 : arPoints(4).Y = 172
        arPoints(5).X = 277 : arPoints(5).Y = 169
        arPoints(6).X = 276 : arPoints(6).Y = 161
        arPoints(7).X = 270 : arPoints(7).Y = 163
        arPoints(8).X = 263 : arPoints(8).Y = 165
        arPoints(9).X = 256 : arPoints(9).Y = 167
        arPoints(10).X = 248 : arPoints(10).Y = 170
        arPoints(11).X = 240 : arPoints(11).Y = 174
        arPoints(12).X = 240 : arPoints(12).Y = 174

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "T5")

        ' S5

        arPoints(0).X = 246 : arPoints(0).Y = 186
        ' Entries 6–11 hold (292,276), so the tip is the edge (293,275)–(292,276), just above
        ' B25's top vertices at y 279–280.
        arPoints(1).X = 254 : arPoints(1).Y = 183
        arPoints(2).X = 261 : arPoints(2).Y = 180
        arPoints(3).X = 269 : arPoints(3).Y = 177
        arPoints(4).X = 278 : arPoints(4).Y = 175
        arPoints(5).X = 293 : arPoints(5).Y = 275
        arPoints(6).X = 292 : arPoints(6).Y = 276
        arPoints(7).X = 292 : arPoints(7).Y = 276
        arPoints(8).X = 292 : arPoints(8).Y = 276
        arPoints(9).X = 292 : arPoints(9).Y = 276
        arPoints(10).X = 292 : arPoints(10).Y = 276
        arPoints(11).X = 292 : arPoints(11).Y = 276
        arPoints(12).X = 246 : arPoints(12).Y = 186

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "S5")

        '----------------------


        arPoints(0).X = 292 : arPoints(0).Y = 298
        ' The B50 outline spans x 292–307 and y 291–305 and lies wholly inside the B25 outline
        ' built next. Entry 12 repeats the start (292,298).
        arPoints(1).X = 294 : arPoints(1).Y = 295
        arPoints(2).X = 297 : arPoints(2).Y = 292
        arPoints(3).X = 300 : arPoints(3).Y = 291
        arPoints(4).X = 303 : arPoints(4).Y = 292
        arPoints(5).X = 306 : arPoints(5).Y = 294
        arPoints(6).X = 307 : arPoints(6).Y = 298
        arPoints(7).X = 306 : arPoints(7).Y = 301
        arPoints(8).X = 303 : arPoints(8).Y = 304
        arPoints(9).X = 299 : arPoints(9).Y = 305
        arPoints(10).X = 296 : arPoints(10).Y = 304
        arPoints(11).X = 293 : arPoints(11).Y = 300
        arPoints(12).X = 292 : arPoints(12).Y = 298

        gp = New Drawing2D.GraphicsPath
        gp.AddPolygon(arPoints)
        polygons.Add(gp)
        ' B50 must be appended before B25. A press at (300,298) is inside both, and the
        ' first-match scan reports "B50" only because it meets this path first; if the two Adds
        ' were swapped, B25 would answer for every B50 pixel.
        polygonNames.Add(gp, "B50")

        'BULL EYE AND OUTER BULL

        arBullPoints(0).X = 299
        ' The B25 outline spans x 280–319 and y 279–317, and all fourteen vertices are distinct;
        ' AddPolygon closes (292,280) back to (299,279). A press at (285,300) misses B50, which
        ' starts at x 292. It lies inside this outline, whose left side at that height is near x
        ' 280, so it reads "B25".
        arBullPoints(0).Y = 279
        arBullPoints(1).X = 307
        arBullPoints(1).Y = 280
        arBullPoints(2).X = 314
        arBullPoints(2).Y = 285
        arBullPoints(3).X = 319
        arBullPoints(3).Y = 296
        arBullPoints(4).X = 317
        arBullPoints(4).Y = 306
        arBullPoints(5).X = 311
        arBullPoints(5).Y = 313
        arBullPoints(6).X = 302
        arBullPoints(6).Y = 317
        arBullPoints(7).X = 294
        arBullPoints(7).Y = 317
        arBullPoints(8).X = 287
        arBullPoints(8).Y = 313
        arBullPoints(9).X = 282
        arBullPoints(9).Y = 306
        arBullPoints(10).X = 280
        arBullPoints(10).Y = 299
        arBullPoints(11).X = 281
        arBullPoints(11).Y = 293
        arBullPoints(12).X = 285
        arBullPoints(12).Y = 286
        arBullPoints(13).X = 292
        arBullPoints(13).Y = 280
        gp = New Drawing2D.GraphicsPath
        ' Uses arBullPoints, not arPoints, so all fourteen vertices go into the path.
        gp.AddPolygon(arBullPoints)
        polygons.Add(gp)
        polygonNames.Add(gp, "B25")
    End Sub

    ''' <summary>
    ''' Builds every outline before the form is shown. The five builders must run in this order,
    ''' because the order fixes the sequence of polygons and so decides which label wins on shared
    ''' pixels. The method also empties TextBox2.
    ''' </summary>
    Private Sub frmDartBoard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox2.Text = ""


        Call sbMakeThePolygons1()
        Call sbMakeThePolygons2()
        Call sbMakeThePolygons3()
        Call sbMakeThePolygons4()
        Call sbMakeThePolygons5()
    End Sub

    ''' <summary>
    ''' Keeps lastPolygon, the blue outline and the tooltip in line with the pointer. It finds the
    ''' first path containing (e.X, e.Y), which are picDartBoard client coordinates, the same space
    ''' as the hard-coded vertices. Repainting happens only when the hovered path changes. Moving
    ''' from (300,80) to (300,82) stays inside D20 and does nothing, while moving on to (300,86)
    ''' finds no path and takes the clearing branch.
    ''' </summary>
    Private Sub picDartBoard_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picDartBoard.MouseMove
        Dim thePolygon As Drawing2D.GraphicsPath = Nothing
        For Each gp As Drawing2D.GraphicsPath In polygons
            ' IsVisible tests the filled interior using the path's fill mode; for these
            ' non-crossing outlines that means plain inside or outside. Exit For keeps the first
            ' match in list order.
            If gp.IsVisible(e.X, e.Y) Then
                thePolygon = gp
                Exit For
            End If
        Next

        If Not thePolygon Is Nothing Then
            ' The comparison is by reference, so a different path counts as a change and moves the
            ' outline, even one with the same label, such as the other S20 piece.
            If lastPolygon IsNot thePolygon Then
                lastPolygon = thePolygon
                ' Refresh repaints at once, so the Paint handler runs now and draws the new
                ' lastPolygon before the tooltip text changes. If lastPolygon were assigned after
                ' this call, the repaint would draw the old outline.
                picDartBoard.Refresh()
                ' Item returns Object, which VB converts to the String SetToolTip expects. The key
                ' is thePolygon itself, taken from polygons, so the lookup finds its label.
                ToolTip1.SetToolTip(picDartBoard, polygonNames.Item(thePolygon))
            End If
        ElseIf lastPolygon IsNot Nothing Then
            ' Clearing lastPolygon and repainting removes the old outline once the mouse is over
            ' no region, and the emptied tooltip stops showing the old label.
            lastPolygon = Nothing
            picDartBoard.Refresh()
            ToolTip1.SetToolTip(picDartBoard, "")
        End If
    End Sub

    ''' <summary>
    ''' Draws only the hovered outline, over whatever the picture box has painted. When lastPolygon
    ''' is Nothing it adds nothing, which is how a Refresh removes the highlight.
    ''' </summary>
    Private Sub picDartBoard_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles picDartBoard.Paint
        If lastPolygon IsNot Nothing Then
            ' A pen width of 0 makes GDI+ draw the thinnest line the device allows, one pixel wide
            ' on screen. A new pen is created and disposed on every paint.
            Dim thePen As New Pen(Color.Blue, 0)
            e.Graphics.DrawPath(thePen, lastPolygon)
            thePen.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Reports the region under a press of any mouse button in a message box. It uses the same
    ''' first-match scan over the same list as MouseMove, so the message always agrees with the
    ''' tooltip for that pixel; the press at (300,200) traced in sbMakeThePolygons1 shows "S20".
    ''' </summary>
    Private Sub picDartBoard_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picDartBoard.MouseDown

        Dim thePolygon As Drawing2D.GraphicsPath = Nothing
        For Each gp As Drawing2D.GraphicsPath In polygons
            If gp.IsVisible(e.X, e.Y) Then
                thePolygon = gp
                Exit For
            End If
        Next
        If thePolygon IsNot Nothing Then
            ' Item returns Object, and VB converts it to the String that MessageBox.Show takes.
            MessageBox.Show(polygonNames.Item(thePolygon))
        Else
            ' No path contains the point: it is outside every outline, or in a gap such as
            ' (300,86) between D20 and the first S20 piece, or (298,319) below the B25 outline.
            MessageBox.Show("0")
        End If
    End Sub

End Class
