' Builds named hit regions for eight numbers of a dart board (20, 1, 18, 4, 13, 6, 10 and 15,
' running clockwise from the top) as closed GraphicsPath polygons with hard-coded integer
' vertices. Each number gets four regions, listed from the rim inward: double band, outer single,
' triple band, inner single wedge. Both methods fill one reused 13-point array per region, wrap it
' in a new path, append the path to the form's polygons collection and pair it with a short label
' in polygonNames. Both collections must already exist before either method runs. The order of
' entries in polygons follows the order the methods are called in.
Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds sixteen paths, four for each of 20, 1, 18 and 4, in that order. The coordinates are
    ''' fixed and no offset or scaling is applied, so any change in placement or size means
    ''' rewriting every vertex.
    ''' </summary>
    Private Sub sbMakeThePolygons1()
        ' Set to a fresh GraphicsPath for every region. The variable only ever refers to the
        ' latest one, while the collections keep all of them alive. Whoever later removes paths
        ' from the collections is responsible for disposing them.
        Dim myGraphicsPath As Drawing2D.GraphicsPath
        ' An upper bound of 12 gives 13 elements, so every region is written as exactly 13
        ' vertices. Shapes with fewer real corners repeat a point to fill the spare slots. Point
        ' is a structure, so assigning .X and .Y on an element changes the array slot in place.
        Dim myPoints(12) As Point


        '===== D 20 Double 20
        myPoints(0).X = 269 : myPoints(0).Y = 77
        ' Points 0 to 5 run left to right along the outer edge at y 74 to 77, and points 6 to 12
        ' come back along the inner edge at y 83 to 86, giving a band about 9 px tall. The last
        ' vertex (271,86) is not the first one, and AddPolygon closes the figure by joining it
        ' back to (269,77).
        myPoints(1).X = 279 : myPoints(1).Y = 76
        myPoints(2).X = 296 : myPoints(2).Y = 74
        myPoints(3).X = 314 : myPoints(3).Y = 75
        myPoints(4).X = 329 : myPoints(4).Y = 76
        myPoints(5).X = 334 : myPoints(5).Y = 76
        myPoints(6).X = 333 : myPoints(6).Y = 85
        myPoints(7).X = 323 : myPoints(7).Y = 84
        myPoints(8).X = 311 : myPoints(8).Y = 83
        myPoints(9).X = 299 : myPoints(9).Y = 83
        myPoints(10).X = 286 : myPoints(10).Y = 84
        myPoints(11).X = 275 : myPoints(11).Y = 85
        myPoints(12).X = 271 : myPoints(12).Y = 86
        ' A separate path per region is required. Adding a second polygon to the same path would
        ' make one path, and so one label, cover two regions.
        myGraphicsPath = New Drawing2D.GraphicsPath
        ' AddPolygon stores the 13 points in the path and closes the figure. Because the path
        ' keeps its own points, the array can be overwritten for the next region straight away
        ' without changing this one.
        myGraphicsPath.AddPolygon(myPoints)
        ' The position in polygons is fixed by this append. Within each number the sequence is
        ' always double, outer single, triple, inner single.
        Me.polygons.Add(myGraphicsPath)
        ' The path object is the first argument and the label the second, so a label is looked up
        ' from its path. Labels repeat (there are two "S20" entries), but every path is a new
        ' object.
        Me.polygonNames.Add(myGraphicsPath, "D20")

        '===== S 20 20
        myPoints(0).X = 270 : myPoints(0).Y = 90
        ' Trapezoid between the double and triple bands. The left side drops from (270,90) to
        ' (280,156), the bottom follows y 154 to 156, the right side climbs to (332,90) and the
        ' top returns along y 88 to 90. Points 11 and 12 repeat point 0, which adds zero-length
        ' edges that do not change the filled area.
        myPoints(1).X = 280 : myPoints(1).Y = 156
        myPoints(2).X = 289 : myPoints(2).Y = 154
        myPoints(3).X = 298 : myPoints(3).Y = 154
        myPoints(4).X = 312 : myPoints(4).Y = 155
        myPoints(5).X = 321 : myPoints(5).Y = 155
        myPoints(6).X = 332 : myPoints(6).Y = 90
        myPoints(7).X = 319 : myPoints(7).Y = 88
        myPoints(8).X = 305 : myPoints(8).Y = 88
        myPoints(9).X = 290 : myPoints(9).Y = 88
        myPoints(10).X = 282 : myPoints(10).Y = 89
        myPoints(11).X = 270 : myPoints(11).Y = 90
        myPoints(12).X = 270 : myPoints(12).Y = 90
        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        Me.polygonNames.Add(myGraphicsPath, "S20")

        '===== T 20 Triple 20 
        myPoints(0).X = 281 : myPoints(0).Y = 161
        ' Triple band between y 159 and 169. Its span, x 281 to 321, is narrower than the outer
        ' single's x 270 to 334 because both sides of the segment converge toward the middle.
        myPoints(1).X = 282 : myPoints(1).Y = 169
        myPoints(2).X = 291 : myPoints(2).Y = 169
        myPoints(3).X = 297 : myPoints(3).Y = 168
        myPoints(4).X = 309 : myPoints(4).Y = 169
        myPoints(5).X = 319 : myPoints(5).Y = 169
        myPoints(6).X = 321 : myPoints(6).Y = 160
        myPoints(7).X = 314 : myPoints(7).Y = 160
        myPoints(8).X = 306 : myPoints(8).Y = 159
        myPoints(9).X = 298 : myPoints(9).Y = 159
        myPoints(10).X = 289 : myPoints(10).Y = 160
        myPoints(11).X = 281 : myPoints(11).Y = 161
        myPoints(12).X = 281 : myPoints(12).Y = 161

        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        Me.polygonNames.Add(myGraphicsPath, "T20")

        '===== S 20 20
        myPoints(0).X = 283 : myPoints(0).Y = 174
        ' Only five distinct vertices are used: (283,174), (300,173), (318,174), (301,274) and
        ' (298,274), with points 4 to 11 all on (298,274). The result is a wedge about 35 px wide
        ' at y 174 that narrows to 3 px at y 274.
        myPoints(1).X = 300 : myPoints(1).Y = 173
        myPoints(2).X = 318 : myPoints(2).Y = 174
        myPoints(3).X = 301 : myPoints(3).Y = 274
        myPoints(4).X = 298 : myPoints(4).Y = 274
        myPoints(5).X = 298 : myPoints(5).Y = 274
        myPoints(6).X = 298 : myPoints(6).Y = 274
        myPoints(7).X = 298 : myPoints(7).Y = 274
        myPoints(8).X = 298 : myPoints(8).Y = 274
        myPoints(9).X = 298 : myPoints(9).Y = 274
        myPoints(10).X = 298 : myPoints(10).Y = 274
        myPoints(11).X = 298 : myPoints(11).Y = 274
        myPoints(12).X = 283 : myPoints(12).Y = 174

        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        ' This is the second "S20" label. A number's single area is split into two paths, so
        ' anything that counts or groups by label finds two entries for it.
        Me.polygonNames.Add(myGraphicsPath, "S20")

        '===== D 1 double 1
        myPoints(0).X = 339 : myPoints(0).Y = 77
        ' Points 0 to 2 are the same (339,77), so here the padding sits at the front rather than
        ' the end. The band then follows the rim down-right to (400,97) and returns along the
        ' inner edge to (338,86) before point 12 meets the start again.
        myPoints(1).X = 339 : myPoints(1).Y = 77
        myPoints(2).X = 339 : myPoints(2).Y = 77
        myPoints(3).X = 354 : myPoints(3).Y = 80
        myPoints(4).X = 367 : myPoints(4).Y = 83
        myPoints(5).X = 382 : myPoints(5).Y = 89
        myPoints(6).X = 400 : myPoints(6).Y = 97
        myPoints(7).X = 396 : myPoints(7).Y = 105
        myPoints(8).X = 386 : myPoints(8).Y = 99
        myPoints(9).X = 371 : myPoints(9).Y = 94
        myPoints(10).X = 356 : myPoints(10).Y = 90
        myPoints(11).X = 338 : myPoints(11).Y = 86
        myPoints(12).X = 339 : myPoints(12).Y = 77

        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        Me.polygonNames.Add(myGraphicsPath, "D1")

        '===== S 1 1
        myPoints(0).X = 337 : myPoints(0).Y = 90
        ' After the doubled start at (337,90), the outer edge curves to (393,109). The sides then
        ' run inward to (363,168) and (325,157), and points 11 and 12 land back on the start.
        myPoints(1).X = 337 : myPoints(1).Y = 90
        myPoints(2).X = 347 : myPoints(2).Y = 92
        myPoints(3).X = 359 : myPoints(3).Y = 94
        myPoints(4).X = 373 : myPoints(4).Y = 99
        myPoints(5).X = 388 : myPoints(5).Y = 105
        myPoints(6).X = 393 : myPoints(6).Y = 109
        myPoints(7).X = 363 : myPoints(7).Y = 168
        myPoints(8).X = 352 : myPoints(8).Y = 164
        myPoints(9).X = 338 : myPoints(9).Y = 159
        myPoints(10).X = 325 : myPoints(10).Y = 157
        myPoints(11).X = 337 : myPoints(11).Y = 90
        myPoints(12).X = 337 : myPoints(12).Y = 90
        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        Me.polygonNames.Add(myGraphicsPath, "S1")

        '==== T 1 Triple 1
        myPoints(0).X = 324 : myPoints(0).Y = 160
        ' Triple band for 1. Point 0 is doubled at (324,160), and point 12 returns to the same
        ' spot. The band's outer edge reaches (361,172) and its inner edge comes back through
        ' (323,169).
        myPoints(1).X = 324 : myPoints(1).Y = 160
        myPoints(2).X = 334 : myPoints(2).Y = 162
        myPoints(3).X = 341 : myPoints(3).Y = 165
        myPoints(4).X = 349 : myPoints(4).Y = 168
        myPoints(5).X = 354 : myPoints(5).Y = 169
        myPoints(6).X = 361 : myPoints(6).Y = 172
        myPoints(7).X = 357 : myPoints(7).Y = 180
        myPoints(8).X = 350 : myPoints(8).Y = 177
        myPoints(9).X = 340 : myPoints(9).Y = 174
        myPoints(10).X = 331 : myPoints(10).Y = 171
        myPoints(11).X = 323 : myPoints(11).Y = 169
        myPoints(12).X = 324 : myPoints(12).Y = 160

        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        Me.polygonNames.Add(myGraphicsPath, "T1")


        '====== Single 1
        myPoints(0).X = 323 : myPoints(0).Y = 174
        ' The real corners are points 1 to 7: an outer arc from (323,174) to (354,184), then down
        ' to a narrow tip at (308,275) and (305,274). Points 8 to 12 all go back to (323,174).
        myPoints(1).X = 323 : myPoints(1).Y = 174
        myPoints(2).X = 330 : myPoints(2).Y = 175
        myPoints(3).X = 339 : myPoints(3).Y = 178
        myPoints(4).X = 346 : myPoints(4).Y = 180
        myPoints(5).X = 354 : myPoints(5).Y = 184
        myPoints(6).X = 308 : myPoints(6).Y = 275
        myPoints(7).X = 305 : myPoints(7).Y = 274
        myPoints(8).X = 323 : myPoints(8).Y = 174
        myPoints(9).X = 323 : myPoints(9).Y = 174
        myPoints(10).X = 323 : myPoints(10).Y = 174
        myPoints(11).X = 323 : myPoints(11).Y = 174
        myPoints(12).X = 323 : myPoints(12).Y = 174

        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        ' The label "S1" is used a second time here, matching the split single for 20.
        Me.polygonNames.Add(myGraphicsPath, "S1")

        '===== D 18 double 18
        myPoints(0).X = 404 : myPoints(0).Y = 99
        ' Same layout as the other double bands: points 0 to 5 trace the rim outward, points 6 to
        ' 11 trace the inner edge back, and point 12 equals point 0 at (404,99).
        myPoints(1).X = 412 : myPoints(1).Y = 103
        myPoints(2).X = 422 : myPoints(2).Y = 109
        myPoints(3).X = 437 : myPoints(3).Y = 119
        myPoints(4).X = 446 : myPoints(4).Y = 127
        myPoints(5).X = 457 : myPoints(5).Y = 137
        myPoints(6).X = 451 : myPoints(6).Y = 144
        myPoints(7).X = 444 : myPoints(7).Y = 138
        myPoints(8).X = 435 : myPoints(8).Y = 130
        myPoints(9).X = 427 : myPoints(9).Y = 124
        myPoints(10).X = 420 : myPoints(10).Y = 119
        myPoints(11).X = 400 : myPoints(11).Y = 107
        myPoints(12).X = 404 : myPoints(12).Y = 99
        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        Me.polygonNames.Add(myGraphicsPath, "D18")

        '===== S 18 18
        myPoints(0).X = 397 : myPoints(0).Y = 111
        ' Outer single for 18. Points 0 to 5 follow the outer edge to (448,148), point 6 at
        ' (399,195) turns the corner, points 7 to 11 return along the triple side, and point 12
        ' closes on (397,111).
        myPoints(1).X = 409 : myPoints(1).Y = 117
        myPoints(2).X = 418 : myPoints(2).Y = 124
        myPoints(3).X = 427 : myPoints(3).Y = 130
        myPoints(4).X = 437 : myPoints(4).Y = 138
        myPoints(5).X = 448 : myPoints(5).Y = 148
        myPoints(6).X = 399 : myPoints(6).Y = 195
        myPoints(7).X = 394 : myPoints(7).Y = 190
        myPoints(8).X = 386 : myPoints(8).Y = 183
        myPoints(9).X = 376 : myPoints(9).Y = 177
        myPoints(10).X = 370 : myPoints(10).Y = 173
        myPoints(11).X = 366 : myPoints(11).Y = 171
        myPoints(12).X = 397 : myPoints(12).Y = 111

        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        Me.polygonNames.Add(myGraphicsPath, "S18")

        '===== T 18
        myPoints(0).X = 365 : myPoints(0).Y = 174
        ' Triple band for 18, running diagonally from about (365,174) down to (396,197) on the
        ' outer side and back along (390,204) to (361,183).
        myPoints(1).X = 369 : myPoints(1).Y = 177
        myPoints(2).X = 378 : myPoints(2).Y = 183
        myPoints(3).X = 385 : myPoints(3).Y = 188
        myPoints(4).X = 390 : myPoints(4).Y = 192
        myPoints(5).X = 396 : myPoints(5).Y = 197
        myPoints(6).X = 390 : myPoints(6).Y = 204
        myPoints(7).X = 384 : myPoints(7).Y = 199
        myPoints(8).X = 377 : myPoints(8).Y = 193
        myPoints(9).X = 372 : myPoints(9).Y = 190
        myPoints(10).X = 366 : myPoints(10).Y = 186
        myPoints(11).X = 361 : myPoints(11).Y = 183
        myPoints(12).X = 365 : myPoints(12).Y = 174

        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        Me.polygonNames.Add(myGraphicsPath, "T18")

        '===== S 18
        myPoints(0).X = 357 : myPoints(0).Y = 187
        ' Vertices 0 to 5 trace the outer edge, and 6 to 8 form the narrow tip between (315,282)
        ' and (310,277). Vertices 9 to 12 repeat (357,187) to close the shape and fill the unused
        ' slots.
        myPoints(1).X = 364 : myPoints(1).Y = 190
        myPoints(2).X = 369 : myPoints(2).Y = 193
        myPoints(3).X = 375 : myPoints(3).Y = 197
        myPoints(4).X = 379 : myPoints(4).Y = 201
        myPoints(5).X = 387 : myPoints(5).Y = 208
        myPoints(6).X = 315 : myPoints(6).Y = 282
        myPoints(7).X = 313 : myPoints(7).Y = 279
        myPoints(8).X = 310 : myPoints(8).Y = 277
        myPoints(9).X = 357 : myPoints(9).Y = 187
        myPoints(10).X = 357 : myPoints(10).Y = 187
        myPoints(11).X = 357 : myPoints(11).Y = 187
        myPoints(12).X = 357 : myPoints(12).Y = 187

        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        Me.polygonNames.Add(myGraphicsPath, "S18")

        '===== D 4 double 4
        myPoints(0).X = 460 : myPoints(0).Y = 141
        ' The last vertex (455,147) differs from the first (460,141). The closing edge that
        ' AddPolygon adds between them forms the band's upper-left end.
        myPoints(1).X = 466 : myPoints(1).Y = 147
        myPoints(2).X = 474 : myPoints(2).Y = 156
        myPoints(3).X = 482 : myPoints(3).Y = 167
        myPoints(4).X = 489 : myPoints(4).Y = 177
        myPoints(5).X = 498 : myPoints(5).Y = 192
        myPoints(6).X = 490 : myPoints(6).Y = 197
        myPoints(7).X = 486 : myPoints(7).Y = 190
        myPoints(8).X = 483 : myPoints(8).Y = 183
        myPoints(9).X = 480 : myPoints(9).Y = 178
        myPoints(10).X = 474 : myPoints(10).Y = 169
        myPoints(11).X = 458 : myPoints(11).Y = 151
        myPoints(12).X = 455 : myPoints(12).Y = 147

        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        Me.polygonNames.Add(myGraphicsPath, "D4")

        '===== S 4
        myPoints(0).X = 451 : myPoints(0).Y = 150
        ' Outer single for 4. Points 0 to 4 form the outer edge, point 5 at (426,229) is the far
        ' corner, points 6 to 10 return along the triple side, and points 11 and 12 repeat the
        ' start at (451,150).
        myPoints(1).X = 458 : myPoints(1).Y = 158
        myPoints(2).X = 465 : myPoints(2).Y = 165
        myPoints(3).X = 475 : myPoints(3).Y = 179
        myPoints(4).X = 486 : myPoints(4).Y = 198
        myPoints(5).X = 426 : myPoints(5).Y = 229
        myPoints(6).X = 422 : myPoints(6).Y = 223
        myPoints(7).X = 419 : myPoints(7).Y = 217
        myPoints(8).X = 413 : myPoints(8).Y = 209
        myPoints(9).X = 408 : myPoints(9).Y = 202
        myPoints(10).X = 404 : myPoints(10).Y = 197
        myPoints(11).X = 451 : myPoints(11).Y = 150
        myPoints(12).X = 451 : myPoints(12).Y = 150

        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        Me.polygonNames.Add(myGraphicsPath, "S4")

        '===== T 4
        myPoints(0).X = 399 : myPoints(0).Y = 200
        ' Triple band for 4, with point 12 equal to point 0 at (399,200).
        myPoints(1).X = 402 : myPoints(1).Y = 203
        myPoints(2).X = 408 : myPoints(2).Y = 209
        myPoints(3).X = 412 : myPoints(3).Y = 215
        myPoints(4).X = 417 : myPoints(4).Y = 221
        myPoints(5).X = 422 : myPoints(5).Y = 231
        myPoints(6).X = 414 : myPoints(6).Y = 235
        myPoints(7).X = 410 : myPoints(7).Y = 229
        myPoints(8).X = 406 : myPoints(8).Y = 222
        myPoints(9).X = 402 : myPoints(9).Y = 217
        myPoints(10).X = 398 : myPoints(10).Y = 211
        myPoints(11).X = 393 : myPoints(11).Y = 207
        myPoints(12).X = 399 : myPoints(12).Y = 200

        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        Me.polygonNames.Add(myGraphicsPath, "T4")

        '===== S 4
        myPoints(0).X = 390 : myPoints(0).Y = 210
        ' Only seven slots carry shape: the outer edge in points 0 to 4, then the tip at (319,284)
        ' and (317,284). The remaining six slots repeat the start at (390,210).
        myPoints(1).X = 394 : myPoints(1).Y = 214
        myPoints(2).X = 399 : myPoints(2).Y = 219
        myPoints(3).X = 405 : myPoints(3).Y = 228
        myPoints(4).X = 410 : myPoints(4).Y = 236
        myPoints(5).X = 319 : myPoints(5).Y = 284
        myPoints(6).X = 317 : myPoints(6).Y = 284
        myPoints(7).X = 390 : myPoints(7).Y = 210
        myPoints(8).X = 390 : myPoints(8).Y = 210
        myPoints(9).X = 390 : myPoints(9).Y = 210
        myPoints(10).X = 390 : myPoints(10).Y = 210
        myPoints(11).X = 390 : myPoints(11).Y = 210
        myPoints(12).X = 390 : myPoints(12).Y = 210

        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        Me.polygonNames.Add(myGraphicsPath, "S4")
    End Sub

    ''' <summary>
    ''' Follows the same pattern as sbMakeThePolygons1 for 13, 6, 10 and 15, again adding sixteen
    ''' paths. Running either method twice appends a second full set of new paths instead of
    ''' replacing the first.
    ''' </summary>
    Private Sub sbMakeThePolygons2()
        Dim myGraphicsPath As Drawing2D.GraphicsPath
        Dim myPoints(12) As Point


        '===== D 13
        myPoints(0).X = 500 : myPoints(0).Y = 197
        ' Double band for 13. The rim runs from (500,197) to (520,259), the inner edge returns
        ' from (510,260) to (492,201), and point 12 closes on the start.
        myPoints(1).X = 503 : myPoints(1).Y = 204
        myPoints(2).X = 508 : myPoints(2).Y = 212
        myPoints(3).X = 514 : myPoints(3).Y = 232
        myPoints(4).X = 518 : myPoints(4).Y = 248
        myPoints(5).X = 520 : myPoints(5).Y = 259
        myPoints(6).X = 510 : myPoints(6).Y = 260
        myPoints(7).X = 509 : myPoints(7).Y = 249
        myPoints(8).X = 505 : myPoints(8).Y = 234
        myPoints(9).X = 500 : myPoints(9).Y = 220
        myPoints(10).X = 495 : myPoints(10).Y = 209
        myPoints(11).X = 492 : myPoints(11).Y = 201
        myPoints(12).X = 500 : myPoints(12).Y = 197
        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        Me.polygonNames.Add(myGraphicsPath, "D13")

        '===== S 13
        myPoints(0).X = 488 : myPoints(0).Y = 203
        ' Outer single for 13. Points 0 to 5 form the outer edge, points 6 to 11 form the triple
        ' side from (439,273) to (428,234), and point 12 returns to (488,203).
        myPoints(1).X = 492 : myPoints(1).Y = 211
        myPoints(2).X = 498 : myPoints(2).Y = 226
        myPoints(3).X = 502 : myPoints(3).Y = 236
        myPoints(4).X = 505 : myPoints(4).Y = 249
        myPoints(5).X = 507 : myPoints(5).Y = 261
        myPoints(6).X = 439 : myPoints(6).Y = 273
        myPoints(7).X = 437 : myPoints(7).Y = 263
        myPoints(8).X = 435 : myPoints(8).Y = 253
        myPoints(9).X = 432 : myPoints(9).Y = 245
        myPoints(10).X = 428 : myPoints(10).Y = 236
        myPoints(11).X = 428 : myPoints(11).Y = 234
        myPoints(12).X = 488 : myPoints(12).Y = 203
        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        Me.polygonNames.Add(myGraphicsPath, "S13")

        '==== T 13
        myPoints(0).X = 424 : myPoints(0).Y = 236
        ' Triple band for 13, about 10 px wide, between x 416 and 436.
        myPoints(1).X = 427 : myPoints(1).Y = 242
        myPoints(2).X = 429 : myPoints(2).Y = 248
        myPoints(3).X = 432 : myPoints(3).Y = 256
        myPoints(4).X = 435 : myPoints(4).Y = 265
        myPoints(5).X = 436 : myPoints(5).Y = 273
        myPoints(6).X = 426 : myPoints(6).Y = 274
        myPoints(7).X = 425 : myPoints(7).Y = 268
        myPoints(8).X = 423 : myPoints(8).Y = 260
        myPoints(9).X = 420 : myPoints(9).Y = 252
        myPoints(10).X = 418 : myPoints(10).Y = 246
        myPoints(11).X = 416 : myPoints(11).Y = 240
        myPoints(12).X = 424 : myPoints(12).Y = 236
        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        Me.polygonNames.Add(myGraphicsPath, "T13")

        '===== S 13
        myPoints(0).X = 412 : myPoints(0).Y = 242
        ' The outer edge is points 0 to 4. The tip is written as (322,292) four times, then
        ' (321,289) twice and (321,288), so it ends in a sliver about 4 px long. Point 12 returns
        ' to the start at (412,242).
        myPoints(1).X = 415 : myPoints(1).Y = 248
        myPoints(2).X = 418 : myPoints(2).Y = 256
        myPoints(3).X = 421 : myPoints(3).Y = 265
        myPoints(4).X = 422 : myPoints(4).Y = 275
        myPoints(5).X = 322 : myPoints(5).Y = 292
        myPoints(6).X = 322 : myPoints(6).Y = 292
        myPoints(7).X = 322 : myPoints(7).Y = 292
        myPoints(8).X = 322 : myPoints(8).Y = 292
        myPoints(9).X = 321 : myPoints(9).Y = 289
        myPoints(10).X = 321 : myPoints(10).Y = 289
        myPoints(11).X = 321 : myPoints(11).Y = 288
        myPoints(12).X = 412 : myPoints(12).Y = 242
        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        Me.polygonNames.Add(myGraphicsPath, "S13")

        '===== D 6
        myPoints(0).X = 521 : myPoints(0).Y = 263
        ' Near-vertical band on the right side along x 512 to 523, from y 263 to 328. The outer
        ' edge runs down and the inner edge comes back up.
        myPoints(1).X = 522 : myPoints(1).Y = 273
        myPoints(2).X = 523 : myPoints(2).Y = 286
        myPoints(3).X = 523 : myPoints(3).Y = 300
        myPoints(4).X = 522 : myPoints(4).Y = 315
        myPoints(5).X = 521 : myPoints(5).Y = 328
        myPoints(6).X = 512 : myPoints(6).Y = 327
        myPoints(7).X = 513 : myPoints(7).Y = 312
        myPoints(8).X = 514 : myPoints(8).Y = 300
        myPoints(9).X = 514 : myPoints(9).Y = 290
        myPoints(10).X = 514 : myPoints(10).Y = 277
        myPoints(11).X = 512 : myPoints(11).Y = 264
        myPoints(12).X = 521 : myPoints(12).Y = 263
        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        Me.polygonNames.Add(myGraphicsPath, "D6")

        '===== S 6
        myPoints(0).X = 508 : myPoints(0).Y = 265
        ' Outer single for 6. The outer side is at x 508 to 510 and the inner side at x 440 to
        ' 441, so this is roughly a 68 px wide block.
        myPoints(1).X = 509 : myPoints(1).Y = 276
        myPoints(2).X = 510 : myPoints(2).Y = 289
        myPoints(3).X = 509 : myPoints(3).Y = 304
        myPoints(4).X = 508 : myPoints(4).Y = 320
        myPoints(5).X = 508 : myPoints(5).Y = 327
        myPoints(6).X = 440 : myPoints(6).Y = 316
        myPoints(7).X = 441 : myPoints(7).Y = 306
        myPoints(8).X = 441 : myPoints(8).Y = 300
        myPoints(9).X = 441 : myPoints(9).Y = 290
        myPoints(10).X = 441 : myPoints(10).Y = 281
        myPoints(11).X = 441 : myPoints(11).Y = 277
        myPoints(12).X = 508 : myPoints(12).Y = 265
        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        Me.polygonNames.Add(myGraphicsPath, "S6")

        ' Triple band for 6; its label is given below. It spans x 427 to 437 and sits between the
        ' outer single ending at x 440 to 441 and the inner single starting at x 423 to 425.
        myPoints(0).X = 436 : myPoints(0).Y = 276
        myPoints(1).X = 437 : myPoints(1).Y = 283
        myPoints(2).X = 437 : myPoints(2).Y = 292
        myPoints(3).X = 437 : myPoints(3).Y = 302
        myPoints(4).X = 437 : myPoints(4).Y = 310
        myPoints(5).X = 437 : myPoints(5).Y = 315
        myPoints(6).X = 427 : myPoints(6).Y = 314
        myPoints(7).X = 428 : myPoints(7).Y = 308
        myPoints(8).X = 429 : myPoints(8).Y = 299
        myPoints(9).X = 429 : myPoints(9).Y = 291
        myPoints(10).X = 428 : myPoints(10).Y = 284
        myPoints(11).X = 428 : myPoints(11).Y = 279
        myPoints(12).X = 436 : myPoints(12).Y = 276
        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        Me.polygonNames.Add(myGraphicsPath, "T6")

        ' Inner single for 6. The outer edge is at x 423 to 425 and the tip at (323,299) and
        ' (323,295), with five slots repeating (323,295) before point 12 returns to (423,279).
        myPoints(0).X = 423 : myPoints(0).Y = 279
        myPoints(1).X = 424 : myPoints(1).Y = 283
        myPoints(2).X = 424 : myPoints(2).Y = 289
        myPoints(3).X = 425 : myPoints(3).Y = 295
        myPoints(4).X = 424 : myPoints(4).Y = 305
        myPoints(5).X = 423 : myPoints(5).Y = 313
        myPoints(6).X = 323 : myPoints(6).Y = 299
        myPoints(7).X = 323 : myPoints(7).Y = 295
        myPoints(8).X = 323 : myPoints(8).Y = 295
        myPoints(9).X = 323 : myPoints(9).Y = 295
        myPoints(10).X = 323 : myPoints(10).Y = 295
        myPoints(11).X = 323 : myPoints(11).Y = 295
        myPoints(12).X = 423 : myPoints(12).Y = 279
        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        Me.polygonNames.Add(myGraphicsPath, "S6")

        '========== D 10
        myPoints(0).X = 520 : myPoints(0).Y = 333
        ' The last vertex (510,332) is not point 0 (520,333). The closing edge between them forms
        ' the band's top end.
        myPoints(1).X = 517 : myPoints(1).Y = 346
        myPoints(2).X = 515 : myPoints(2).Y = 353
        myPoints(3).X = 512 : myPoints(3).Y = 363
        myPoints(4).X = 508 : myPoints(4).Y = 376
        myPoints(5).X = 501 : myPoints(5).Y = 391
        myPoints(6).X = 499 : myPoints(6).Y = 395
        myPoints(7).X = 490 : myPoints(7).Y = 391
        myPoints(8).X = 496 : myPoints(8).Y = 379
        myPoints(9).X = 502 : myPoints(9).Y = 366
        myPoints(10).X = 505 : myPoints(10).Y = 355
        myPoints(11).X = 509 : myPoints(11).Y = 341
        myPoints(12).X = 510 : myPoints(12).Y = 332
        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        Me.polygonNames.Add(myGraphicsPath, "D10")

        '====== S 10 
        myPoints(0).X = 507 : myPoints(0).Y = 331
        ' Outer single for 10. Points 0 to 5 form the outer edge down to (486,390), points 6 to 11
        ' form the inner edge back up to (439,321), and point 12 repeats point 0.
        myPoints(1).X = 505 : myPoints(1).Y = 339
        myPoints(2).X = 502 : myPoints(2).Y = 352
        myPoints(3).X = 498 : myPoints(3).Y = 364
        myPoints(4).X = 492 : myPoints(4).Y = 378
        myPoints(5).X = 486 : myPoints(5).Y = 390
        myPoints(6).X = 426 : myPoints(6).Y = 360
        myPoints(7).X = 429 : myPoints(7).Y = 356
        myPoints(8).X = 432 : myPoints(8).Y = 349
        myPoints(9).X = 435 : myPoints(9).Y = 340
        myPoints(10).X = 438 : myPoints(10).Y = 329
        myPoints(11).X = 439 : myPoints(11).Y = 321
        myPoints(12).X = 507 : myPoints(12).Y = 331
        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        Me.polygonNames.Add(myGraphicsPath, "S10")

        '==== t 10 
        myPoints(0).X = 436 : myPoints(0).Y = 320
        ' Triple band for 10, with point 12 equal to point 0 at (436,320).
        myPoints(1).X = 435 : myPoints(1).Y = 327
        myPoints(2).X = 432 : myPoints(2).Y = 336
        myPoints(3).X = 430 : myPoints(3).Y = 343
        myPoints(4).X = 427 : myPoints(4).Y = 349
        myPoints(5).X = 423 : myPoints(5).Y = 357
        myPoints(6).X = 415 : myPoints(6).Y = 353
        myPoints(7).X = 418 : myPoints(7).Y = 347
        myPoints(8).X = 420 : myPoints(8).Y = 341
        myPoints(9).X = 423 : myPoints(9).Y = 334
        myPoints(10).X = 425 : myPoints(10).Y = 329
        myPoints(11).X = 426 : myPoints(11).Y = 320
        myPoints(12).X = 436 : myPoints(12).Y = 320
        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        Me.polygonNames.Add(myGraphicsPath, "T10")

        '=== S 10
        myPoints(0).X = 423 : myPoints(0).Y = 318
        ' Outer edge points 0 to 5, then a tip at (321,307) and (323,303). Points 8 to 11 repeat
        ' (323,303) and point 12 returns to (423,318).
        myPoints(1).X = 422 : myPoints(1).Y = 324
        myPoints(2).X = 420 : myPoints(2).Y = 332
        myPoints(3).X = 417 : myPoints(3).Y = 338
        myPoints(4).X = 415 : myPoints(4).Y = 345
        myPoints(5).X = 411 : myPoints(5).Y = 352
        myPoints(6).X = 321 : myPoints(6).Y = 307
        myPoints(7).X = 323 : myPoints(7).Y = 303
        myPoints(8).X = 323 : myPoints(8).Y = 303
        myPoints(9).X = 323 : myPoints(9).Y = 303
        myPoints(10).X = 323 : myPoints(10).Y = 303
        myPoints(11).X = 323 : myPoints(11).Y = 303
        myPoints(12).X = 423 : myPoints(12).Y = 318
        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        Me.polygonNames.Add(myGraphicsPath, "S10")

        '==== D 15
        myPoints(0).X = 497 : myPoints(0).Y = 399
        ' Double band for 15, running down-left from (497,399) to (457,453) and back along the
        ' inner edge to (488,396).
        myPoints(1).X = 491 : myPoints(1).Y = 410
        myPoints(2).X = 485 : myPoints(2).Y = 418
        myPoints(3).X = 476 : myPoints(3).Y = 431
        myPoints(4).X = 468 : myPoints(4).Y = 441
        myPoints(5).X = 457 : myPoints(5).Y = 453
        myPoints(6).X = 451 : myPoints(6).Y = 446
        myPoints(7).X = 459 : myPoints(7).Y = 439
        myPoints(8).X = 467 : myPoints(8).Y = 429
        myPoints(9).X = 474 : myPoints(9).Y = 420
        myPoints(10).X = 481 : myPoints(10).Y = 411
        myPoints(11).X = 488 : myPoints(11).Y = 396
        myPoints(12).X = 497 : myPoints(12).Y = 399
        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        Me.polygonNames.Add(myGraphicsPath, "D15")

        '==== S 15
        myPoints(0).X = 484 : myPoints(0).Y = 394
        ' Points 10 and 11 are the same (424,364). The duplicate only adds a zero-length edge
        ' before point 12 closes the shape at (484,394).
        myPoints(1).X = 479 : myPoints(1).Y = 403
        myPoints(2).X = 474 : myPoints(2).Y = 411
        myPoints(3).X = 468 : myPoints(3).Y = 420
        myPoints(4).X = 460 : myPoints(4).Y = 430
        myPoints(5).X = 448 : myPoints(5).Y = 443
        myPoints(6).X = 401 : myPoints(6).Y = 396
        myPoints(7).X = 407 : myPoints(7).Y = 391
        myPoints(8).X = 411 : myPoints(8).Y = 385
        myPoints(9).X = 418 : myPoints(9).Y = 376
        myPoints(10).X = 424 : myPoints(10).Y = 364
        myPoints(11).X = 424 : myPoints(11).Y = 364
        myPoints(12).X = 484 : myPoints(12).Y = 394
        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        Me.polygonNames.Add(myGraphicsPath, "S15")

        '==== T 15
        myPoints(0).X = 421 : myPoints(0).Y = 362
        ' Triple band for 15, with point 12 equal to point 0 at (421,362).
        myPoints(1).X = 418 : myPoints(1).Y = 367
        myPoints(2).X = 414 : myPoints(2).Y = 372
        myPoints(3).X = 410 : myPoints(3).Y = 378
        myPoints(4).X = 405 : myPoints(4).Y = 384
        myPoints(5).X = 398 : myPoints(5).Y = 393
        myPoints(6).X = 392 : myPoints(6).Y = 386
        myPoints(7).X = 397 : myPoints(7).Y = 382
        myPoints(8).X = 401 : myPoints(8).Y = 376
        myPoints(9).X = 405 : myPoints(9).Y = 372
        myPoints(10).X = 409 : myPoints(10).Y = 366
        myPoints(11).X = 412 : myPoints(11).Y = 358
        myPoints(12).X = 421 : myPoints(12).Y = 362
        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        Me.polygonNames.Add(myGraphicsPath, "T15")

        '=== S 15
        myPoints(0).X = 409 : myPoints(0).Y = 356
        ' Outer edge points 0 to 5, then a tip at (317,314) and (319,310). Points 7 to 11 repeat
        ' (319,310) and point 12 returns to (409,356).
        myPoints(1).X = 405 : myPoints(1).Y = 362
        myPoints(2).X = 402 : myPoints(2).Y = 367
        myPoints(3).X = 399 : myPoints(3).Y = 372
        myPoints(4).X = 395 : myPoints(4).Y = 376
        myPoints(5).X = 389 : myPoints(5).Y = 383
        myPoints(6).X = 317 : myPoints(6).Y = 314
        myPoints(7).X = 319 : myPoints(7).Y = 310
        myPoints(8).X = 319 : myPoints(8).Y = 310
        myPoints(9).X = 319 : myPoints(9).Y = 310
        myPoints(10).X = 319 : myPoints(10).Y = 310
        myPoints(11).X = 319 : myPoints(11).Y = 310
        myPoints(12).X = 409 : myPoints(12).Y = 356

        myGraphicsPath = New Drawing2D.GraphicsPath
        myGraphicsPath.AddPolygon(myPoints)
        Me.polygons.Add(myGraphicsPath)
        ' This is the final add in the method. If this method runs after sbMakeThePolygons1, the
        ' path is the last entry in polygons.
        Me.polygonNames.Add(myGraphicsPath, "S15")
    End Sub

End Class
