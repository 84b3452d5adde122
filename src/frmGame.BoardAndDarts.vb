Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

#Region " Dart board "

    ''' <summary>
    ''' Builds the clickable regions of the board picture with their names. polygons and
    ''' polygonNames must already be created before this runs. The points are pixels in
    ''' picDartBoard's client area and are compared directly with mouse positions, so a resized or
    ''' rescaled picture needs new points. Each call appends a fresh set, so calling it twice
    ''' doubles every region.
    ''' </summary>
    Private Sub sbMakeThePolygons5()

        Dim tempPoint2 As System.Drawing.Point()
        Dim graphicsPath As System.Drawing.Drawing2D.GraphicsPath
        Dim tempPoint As System.Drawing.Point()

        ' ReDim takes upper indexes, giving 13 points here and 14 for the outer bull. Regions with
        ' fewer corners repeat a vertex to fill the slots. A repeated point adds a zero-length
        ' edge and leaves the shape unchanged, and a last point equal to the first is likewise
        ' harmless.
        ReDim tempPoint(12)
        ReDim tempPoint2(13)

        'from here down maps for the small picturebox
        'set the values for D14
        tempPoint(0).X = 79
        tempPoint(0).Y = 262
        tempPoint(1).X = 82
        tempPoint(1).Y = 249
        tempPoint(2).X = 85
        tempPoint(2).Y = 237
        tempPoint(3).X = 90
        tempPoint(3).Y = 224
        tempPoint(4).X = 100
        tempPoint(4).Y = 200
        tempPoint(5).X = 108
        tempPoint(5).Y = 203
        tempPoint(6).X = 103
        tempPoint(6).Y = 213
        tempPoint(7).X = 98
        tempPoint(7).Y = 226
        tempPoint(8).X = 94
        tempPoint(8).Y = 238
        tempPoint(9).X = 91
        tempPoint(9).Y = 250
        tempPoint(10).X = 88
        tempPoint(10).Y = 263
        tempPoint(11).X = 88
        tempPoint(11).Y = 263
        tempPoint(12).X = 79
        tempPoint(12).Y = 262
        'fill graphicsPath
        graphicsPath = New System.Drawing.Drawing2D.GraphicsPath
        ' A new path is made for every region so each hashtable key is a distinct object. Adding
        ' the same path object twice would make polygonNames.Add throw on a duplicate key.
        graphicsPath.AddPolygon(tempPoint)
        polygons.Add(graphicsPath)
        'set the value known as "D14" in the polygonNames hashtable of graphicsPath
        polygonNames.Add(graphicsPath, "D14")

        'for S14
        tempPoint(0).X = 92
        tempPoint(0).Y = 265
        tempPoint(1).X = 96
        tempPoint(1).Y = 247
        tempPoint(2).X = 101
        tempPoint(2).Y = 231
        tempPoint(3).X = 106
        tempPoint(3).Y = 217
        tempPoint(4).X = 112
        tempPoint(4).Y = 206
        tempPoint(5).X = 172
        tempPoint(5).Y = 236
        tempPoint(6).X = 167
        tempPoint(6).Y = 246
        tempPoint(7).X = 165
        tempPoint(7).Y = 253
        tempPoint(8).X = 162
        tempPoint(8).Y = 263
        tempPoint(9).X = 160
        tempPoint(9).Y = 274
        tempPoint(10).X = 160
        tempPoint(10).Y = 274
        tempPoint(11).X = 160
        tempPoint(11).Y = 274
        tempPoint(12).X = 92
        tempPoint(12).Y = 265
        'fill graphicsPath
        graphicsPath = New System.Drawing.Drawing2D.GraphicsPath
        graphicsPath.AddPolygon(tempPoint)
        polygons.Add(graphicsPath)
        'set the value known as "S14" in the polygonNames hashtable of graphicsPaths
        polygonNames.Add(graphicsPath, "S14")

        'for T14
        tempPoint(0).X = 176
        tempPoint(0).Y = 238
        tempPoint(1).X = 184
        tempPoint(1).Y = 241
        tempPoint(2).X = 182
        tempPoint(2).Y = 247
        tempPoint(3).X = 179
        tempPoint(3).Y = 253
        tempPoint(4).X = 177
        tempPoint(4).Y = 259
        tempPoint(5).X = 175
        tempPoint(5).Y = 266
        tempPoint(6).X = 173
        tempPoint(6).Y = 276
        tempPoint(7).X = 163
        tempPoint(7).Y = 274
        tempPoint(8).X = 166
        tempPoint(8).Y = 264
        tempPoint(9).X = 169
        tempPoint(9).Y = 255
        tempPoint(10).X = 172
        tempPoint(10).Y = 248
        tempPoint(11).X = 176
        tempPoint(11).Y = 238
        tempPoint(12).X = 176
        tempPoint(12).Y = 238
        'fill graphicPath
        graphicsPath = New System.Drawing.Drawing2D.GraphicsPath
        graphicsPath.AddPolygon(tempPoint)
        polygons.Add(graphicsPath)
        'set value known as "T14" in the polygonNames hashtable of graphicsPaths
        polygonNames.Add(graphicsPath, "T14")

        'for the inner S14
        tempPoint(0).X = 188
        tempPoint(0).Y = 243
        tempPoint(1).X = 185
        tempPoint(1).Y = 250
        tempPoint(2).X = 182
        tempPoint(2).Y = 257
        tempPoint(3).X = 178
        tempPoint(3).Y = 269
        tempPoint(4).X = 176
        tempPoint(4).Y = 277
        tempPoint(5).X = 277
        tempPoint(5).Y = 293
        tempPoint(6).X = 277
        tempPoint(6).Y = 293
        tempPoint(7).X = 277
        tempPoint(7).Y = 293
        tempPoint(8).X = 277
        tempPoint(8).Y = 293
        tempPoint(9).X = 278
        tempPoint(9).Y = 288
        tempPoint(10).X = 278
        tempPoint(10).Y = 288
        tempPoint(11).X = 278
        tempPoint(11).Y = 288
        tempPoint(12).X = 188
        tempPoint(12).Y = 243
        'fill graphicsPath
        graphicsPath = New System.Drawing.Drawing2D.GraphicsPath
        graphicsPath.AddPolygon(tempPoint)
        ' Second path under the name S14, for the single area on the inner side of the treble.
        ' Both pieces score the same.
        polygons.Add(graphicsPath)
        'set the value known as "S14" in the polygonNames hashtable of graphicsPaths
        polygonNames.Add(graphicsPath, "S14")

        'for D9
        tempPoint(0).X = 103
        tempPoint(0).Y = 195
        tempPoint(1).X = 110
        tempPoint(1).Y = 183
        tempPoint(2).X = 118
        tempPoint(2).Y = 171
        tempPoint(3).X = 126
        tempPoint(3).Y = 160
        tempPoint(4).X = 141
        tempPoint(4).Y = 143
        tempPoint(5).X = 147
        tempPoint(5).Y = 148
        tempPoint(6).X = 138
        tempPoint(6).Y = 157
        tempPoint(7).X = 130
        tempPoint(7).Y = 167
        tempPoint(8).X = 124
        tempPoint(8).Y = 176
        tempPoint(9).X = 119
        tempPoint(9).Y = 184
        tempPoint(10).X = 115
        tempPoint(10).Y = 189
        tempPoint(11).X = 111
        tempPoint(11).Y = 198
        tempPoint(12).X = 103
        tempPoint(12).Y = 195
        'fill graphicsPath
        graphicsPath = New System.Drawing.Drawing2D.GraphicsPath
        graphicsPath.AddPolygon(tempPoint)
        polygons.Add(graphicsPath)
        'set the value known as "D9" for the points of segment 9
        polygonNames.Add(graphicsPath, "D9")

        'for S9
        tempPoint(0).X = 150
        tempPoint(0).Y = 153
        tempPoint(1).X = 142
        tempPoint(1).Y = 162
        tempPoint(2).X = 133
        tempPoint(2).Y = 173
        tempPoint(3).X = 126
        tempPoint(3).Y = 184
        tempPoint(4).X = 115
        tempPoint(4).Y = 200
        tempPoint(5).X = 175
        tempPoint(5).Y = 230
        tempPoint(6).X = 179
        tempPoint(6).Y = 221
        tempPoint(7).X = 186
        tempPoint(7).Y = 211
        tempPoint(8).X = 193
        tempPoint(8).Y = 203
        tempPoint(9).X = 197
        tempPoint(9).Y = 199
        tempPoint(10).X = 197
        tempPoint(10).Y = 199
        tempPoint(11).X = 197
        tempPoint(11).Y = 199
        tempPoint(12).X = 150
        tempPoint(12).Y = 153
        'fill graphicsPath
        graphicsPath = New System.Drawing.Drawing2D.GraphicsPath
        graphicsPath.AddPolygon(tempPoint)
        polygons.Add(graphicsPath)
        'set the value known as "S9" for segment 9
        polygonNames.Add(graphicsPath, "S9")

        'for T9
        tempPoint(0).X = 201
        tempPoint(0).Y = 202
        tempPoint(1).X = 208
        tempPoint(1).Y = 208
        tempPoint(2).X = 201
        tempPoint(2).Y = 213
        tempPoint(3).X = 197
        tempPoint(3).Y = 219
        tempPoint(4).X = 191
        tempPoint(4).Y = 227
        tempPoint(5).X = 186
        tempPoint(5).Y = 236
        tempPoint(6).X = 178
        tempPoint(6).Y = 232
        tempPoint(7).X = 178
        tempPoint(7).Y = 232
        tempPoint(8).X = 178
        tempPoint(8).Y = 232
        tempPoint(9).X = 183
        tempPoint(9).Y = 225
        tempPoint(10).X = 189
        tempPoint(10).Y = 217
        tempPoint(11).X = 196
        tempPoint(11).Y = 208
        tempPoint(12).X = 201
        tempPoint(12).Y = 202
        'fill graphicsPath
        graphicsPath = New System.Drawing.Drawing2D.GraphicsPath
        graphicsPath.AddPolygon(tempPoint)
        polygons.Add(graphicsPath)
        'set the value known as "T9" for segment 9
        polygonNames.Add(graphicsPath, "T9")

        'for the inner S9
        tempPoint(0).X = 210
        tempPoint(0).Y = 212
        tempPoint(1).X = 280
        tempPoint(1).Y = 283
        tempPoint(2).X = 279
        tempPoint(2).Y = 284
        tempPoint(3).X = 279
        tempPoint(3).Y = 284
        tempPoint(4).X = 279
        tempPoint(4).Y = 284
        tempPoint(5).X = 279
        tempPoint(5).Y = 284
        tempPoint(6).X = 191
        tempPoint(6).Y = 239
        tempPoint(7).X = 196
        tempPoint(7).Y = 230
        tempPoint(8).X = 200
        tempPoint(8).Y = 224
        tempPoint(9).X = 200
        tempPoint(9).Y = 224
        tempPoint(10).X = 200
        tempPoint(10).Y = 224
        tempPoint(11).X = 205
        tempPoint(11).Y = 218
        tempPoint(12).X = 210
        tempPoint(12).Y = 212
        'fill graphicsPath
        graphicsPath = New System.Drawing.Drawing2D.GraphicsPath
        graphicsPath.AddPolygon(tempPoint)
        polygons.Add(graphicsPath)
        'set the value known as "S9" for the points of segment 9
        polygonNames.Add(graphicsPath, "S9")

        'for D12
        tempPoint(0).X = 145
        tempPoint(0).Y = 139
        tempPoint(1).X = 151
        tempPoint(1).Y = 145
        tempPoint(2).X = 158
        tempPoint(2).Y = 138
        tempPoint(3).X = 165
        tempPoint(3).Y = 132
        tempPoint(4).X = 174
        tempPoint(4).Y = 125
        tempPoint(5).X = 187
        tempPoint(5).Y = 117
        tempPoint(6).X = 202
        tempPoint(6).Y = 109
        tempPoint(7).X = 198
        tempPoint(7).Y = 101
        tempPoint(8).X = 187
        tempPoint(8).Y = 107
        tempPoint(9).X = 178
        tempPoint(9).Y = 113
        tempPoint(10).X = 168
        tempPoint(10).Y = 120
        tempPoint(11).X = 159
        tempPoint(11).Y = 127
        tempPoint(12).X = 145
        tempPoint(12).Y = 139
        'fill graphicsPath
        graphicsPath = New System.Drawing.Drawing2D.GraphicsPath
        graphicsPath.AddPolygon(tempPoint)
        polygons.Add(graphicsPath)
        'set the value known as "D12" for the points of segment 12
        polygonNames.Add(graphicsPath, "D12")

        'for S12
        tempPoint(0).X = 154
        tempPoint(0).Y = 149
        tempPoint(1).X = 202
        tempPoint(1).Y = 196
        tempPoint(2).X = 209
        tempPoint(2).Y = 189
        tempPoint(3).X = 221
        tempPoint(3).Y = 180
        tempPoint(4).X = 234
        tempPoint(4).Y = 172
        tempPoint(5).X = 204
        tempPoint(5).Y = 113
        tempPoint(6).X = 188
        tempPoint(6).Y = 122
        tempPoint(7).X = 178
        tempPoint(7).Y = 129
        tempPoint(8).X = 169
        tempPoint(8).Y = 136
        tempPoint(9).X = 162
        tempPoint(9).Y = 142
        tempPoint(10).X = 154
        tempPoint(10).Y = 149
        tempPoint(11).X = 154
        tempPoint(11).Y = 149
        tempPoint(12).X = 155
        tempPoint(12).Y = 149
        'fill graphicsPath
        graphicsPath = New System.Drawing.Drawing2D.GraphicsPath
        graphicsPath.AddPolygon(tempPoint)
        polygons.Add(graphicsPath)
        'set the value known as "S12" for the points of segment 12
        polygonNames.Add(graphicsPath, "S12")

        'for T12
        tempPoint(0).X = 236
        tempPoint(0).Y = 176
        tempPoint(1).X = 229
        tempPoint(1).Y = 180
        tempPoint(2).X = 223
        tempPoint(2).Y = 184
        tempPoint(3).X = 218
        tempPoint(3).Y = 188
        tempPoint(4).X = 209
        tempPoint(4).Y = 195
        tempPoint(5).X = 204
        tempPoint(5).Y = 199
        tempPoint(6).X = 210
        tempPoint(6).Y = 205
        tempPoint(7).X = 216
        tempPoint(7).Y = 200
        tempPoint(8).X = 224
        tempPoint(8).Y = 194
        tempPoint(9).X = 231
        tempPoint(9).Y = 189
        tempPoint(10).X = 234
        tempPoint(10).Y = 187
        tempPoint(11).X = 239
        tempPoint(11).Y = 184
        tempPoint(12).X = 236
        tempPoint(12).Y = 176
        'fill graphicsPath
        graphicsPath = New System.Drawing.Drawing2D.GraphicsPath
        graphicsPath.AddPolygon(tempPoint)
        polygons.Add(graphicsPath)
        'set the value known as "T12" for the points of segment 12
        polygonNames.Add(graphicsPath, "T12")

        'for the inner S12
        tempPoint(0).X = 242
        tempPoint(0).Y = 188
        tempPoint(1).X = 237
        tempPoint(1).Y = 191
        tempPoint(2).X = 232
        tempPoint(2).Y = 194
        tempPoint(3).X = 225
        tempPoint(3).Y = 199
        tempPoint(4).X = 219
        tempPoint(4).Y = 204
        tempPoint(5).X = 214
        tempPoint(5).Y = 209
        tempPoint(6).X = 284
        tempPoint(6).Y = 281
        tempPoint(7).X = 287
        tempPoint(7).Y = 278
        tempPoint(8).X = 287
        tempPoint(8).Y = 278
        tempPoint(9).X = 287
        tempPoint(9).Y = 278
        tempPoint(10).X = 287
        tempPoint(10).Y = 278
        tempPoint(11).X = 287
        tempPoint(11).Y = 278
        tempPoint(12).X = 242
        tempPoint(12).Y = 188
        'fill graphicsPath
        graphicsPath = New System.Drawing.Drawing2D.GraphicsPath
        graphicsPath.AddPolygon(tempPoint)
        polygons.Add(graphicsPath)
        'set the value known as "S12" for the points of segment 12
        polygonNames.Add(graphicsPath, "S12")

        'for D5
        tempPoint(0).X = 202
        tempPoint(0).Y = 98
        tempPoint(1).X = 206
        tempPoint(1).Y = 106
        tempPoint(2).X = 218
        tempPoint(2).Y = 100
        tempPoint(3).X = 231
        tempPoint(3).Y = 95
        tempPoint(4).X = 242
        tempPoint(4).Y = 91
        tempPoint(5).X = 254
        tempPoint(5).Y = 88
        tempPoint(6).X = 265
        tempPoint(6).Y = 86
        tempPoint(7).X = 264
        tempPoint(7).Y = 78
        tempPoint(8).X = 253
        tempPoint(8).Y = 81
        tempPoint(9).X = 240
        tempPoint(9).Y = 84
        tempPoint(10).X = 230
        tempPoint(10).Y = 87
        tempPoint(11).X = 218
        tempPoint(11).Y = 92
        tempPoint(12).X = 202
        tempPoint(12).Y = 98
        'fill graphicsPath
        graphicsPath = New System.Drawing.Drawing2D.GraphicsPath
        graphicsPath.AddPolygon(tempPoint)
        polygons.Add(graphicsPath)
        'set the value known as "D5" for the points of segment 5
        polygonNames.Add(graphicsPath, "D5")

        'for S5
        tempPoint(0).X = 208
        tempPoint(0).Y = 110
        tempPoint(1).X = 238
        tempPoint(1).Y = 170
        tempPoint(2).X = 244
        tempPoint(2).Y = 166
        tempPoint(3).X = 255
        tempPoint(3).Y = 162
        tempPoint(4).X = 265
        tempPoint(4).Y = 159
        tempPoint(5).X = 276
        tempPoint(5).Y = 157
        tempPoint(6).X = 266
        tempPoint(6).Y = 90
        tempPoint(7).X = 256
        tempPoint(7).Y = 93
        tempPoint(8).X = 245
        tempPoint(8).Y = 95
        tempPoint(9).X = 234
        tempPoint(9).Y = 99
        tempPoint(10).X = 226
        tempPoint(10).Y = 102
        tempPoint(11).X = 217
        tempPoint(11).Y = 106
        tempPoint(12).X = 208
        tempPoint(12).Y = 110
        'fill graphicsPath
        graphicsPath = New System.Drawing.Drawing2D.GraphicsPath
        graphicsPath.AddPolygon(tempPoint)
        polygons.Add(graphicsPath)
        'set the value known as "S5" for the points of segment 5
        polygonNames.Add(graphicsPath, "S5")

        'for T5
        tempPoint(0).X = 240
        tempPoint(0).Y = 174
        tempPoint(1).X = 244
        tempPoint(1).Y = 181
        tempPoint(2).X = 251
        tempPoint(2).Y = 178
        tempPoint(3).X = 257
        tempPoint(3).Y = 175
        tempPoint(4).X = 267
        tempPoint(4).Y = 172
        tempPoint(5).X = 277
        tempPoint(5).Y = 169
        tempPoint(6).X = 276
        tempPoint(6).Y = 161
        tempPoint(7).X = 270
        tempPoint(7).Y = 163
        tempPoint(8).X = 263
        tempPoint(8).Y = 165
        tempPoint(9).X = 256
        tempPoint(9).Y = 167
        tempPoint(10).X = 248
        tempPoint(10).Y = 170
        tempPoint(11).X = 240
        tempPoint(11).Y = 174
        tempPoint(12).X = 240
        tempPoint(12).Y = 174
        'fill graphicsPath
        graphicsPath = New System.Drawing.Drawing2D.GraphicsPath
        graphicsPath.AddPolygon(tempPoint)
        polygons.Add(graphicsPath)
        'set value known as "T5" for the points of segment 5
        polygonNames.Add(graphicsPath, "T5")

        'for the inner S5
        tempPoint(0).X = 246
        tempPoint(0).Y = 186
        tempPoint(1).X = 254
        tempPoint(1).Y = 183
        tempPoint(2).X = 261
        tempPoint(2).Y = 180
        tempPoint(3).X = 269
        tempPoint(3).Y = 177
        tempPoint(4).X = 278
        tempPoint(4).Y = 175
        tempPoint(5).X = 293
        tempPoint(5).Y = 275
        tempPoint(6).X = 292
        tempPoint(6).Y = 276
        tempPoint(7).X = 292
        tempPoint(7).Y = 276
        tempPoint(8).X = 292
        tempPoint(8).Y = 276
        tempPoint(9).X = 292
        tempPoint(9).Y = 276
        tempPoint(10).X = 292
        tempPoint(10).Y = 276
        tempPoint(11).X = 292
        tempPoint(11).Y = 276
        tempPoint(12).X = 246
        tempPoint(12).Y = 186
        'fill graphicsPath
        graphicsPath = New System.Drawing.Drawing2D.GraphicsPath
        graphicsPath.AddPolygon(tempPoint)
        polygons.Add(graphicsPath)
        'set the value known as "S5" for the points of segment 5
        polygonNames.Add(graphicsPath, "S5")

        'for the bullseye
        tempPoint(0).X = 292
        tempPoint(0).Y = 298
        tempPoint(1).X = 294
        tempPoint(1).Y = 295
        tempPoint(2).X = 297
        tempPoint(2).Y = 292
        tempPoint(3).X = 300
        tempPoint(3).Y = 291
        tempPoint(4).X = 303
        tempPoint(4).Y = 292
        tempPoint(5).X = 306
        tempPoint(5).Y = 294
        tempPoint(6).X = 307
        tempPoint(6).Y = 298
        tempPoint(7).X = 306
        tempPoint(7).Y = 301
        tempPoint(8).X = 303
        tempPoint(8).Y = 304
        tempPoint(9).X = 299
        tempPoint(9).Y = 305
        tempPoint(10).X = 296
        tempPoint(10).Y = 304
        tempPoint(11).X = 293
        tempPoint(11).Y = 300
        tempPoint(12).X = 292
        tempPoint(12).Y = 298
        'fill graphicsPath
        graphicsPath = New System.Drawing.Drawing2D.GraphicsPath
        graphicsPath.AddPolygon(tempPoint)
        ' The bullseye must stay ahead of the outer bull in polygons. The B25 outline fully
        ' surrounds this one and the first match wins, so adding it later would score every centre
        ' click as 25.
        polygons.Add(graphicsPath)
        'set the value known as "B50" for the points of the bullseye
        polygonNames.Add(graphicsPath, "B50")

        'for the outer bull
        tempPoint2(0).X = 299
        tempPoint2(0).Y = 279
        tempPoint2(1).X = 307
        tempPoint2(1).Y = 280
        tempPoint2(2).X = 314
        tempPoint2(2).Y = 285
        tempPoint2(3).X = 319
        tempPoint2(3).Y = 296
        tempPoint2(4).X = 317
        tempPoint2(4).Y = 306
        tempPoint2(5).X = 311
        tempPoint2(5).Y = 313
        tempPoint2(6).X = 302
        tempPoint2(6).Y = 317
        tempPoint2(7).X = 294
        tempPoint2(7).Y = 317
        tempPoint2(8).X = 287
        tempPoint2(8).Y = 313
        tempPoint2(9).X = 282
        tempPoint2(9).Y = 306
        tempPoint2(10).X = 280
        tempPoint2(10).Y = 299
        tempPoint2(11).X = 281
        tempPoint2(11).Y = 293
        tempPoint2(12).X = 285
        tempPoint2(12).Y = 286
        tempPoint2(13).X = 292
        tempPoint2(13).Y = 280
        'fill graphicsPath
        graphicsPath = New System.Drawing.Drawing2D.GraphicsPath
        ' The outer bull uses the 14-point array for a rounder outline.
        graphicsPath.AddPolygon(tempPoint2)
        polygons.Add(graphicsPath)
        'set the value known as "B25" for the points of the outer bull
        polygonNames.Add(graphicsPath, "B25")
    End Sub

    ''' <summary>
    ''' Finds the region under the pointer. Only when that region changes does it repaint the
    ''' highlight and update the tooltip, for example "T14  =  42".
    ''' </summary>
    Private Sub picDartBoard_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picDartBoard.MouseMove

        Dim graphicsPath As System.Drawing.Drawing2D.GraphicsPath = Nothing

        'find out if a polygon is beneath the mouse
        For Each graphicsPath In polygons
            ' The path's points are in the picture box's client pixels, the same space as e.X and
            ' e.Y.
            If graphicsPath.IsVisible(e.X, e.Y) Then
                Exit For
            End If
            ' Resetting at the end of each pass leaves graphicsPath Nothing when no region
            ' matches. Exit For skips this reset on a hit, so the match survives the loop.
            graphicsPath = Nothing
        Next

        If Not graphicsPath Is Nothing Then
            'do we need to redraw
            If lastPolygon IsNot graphicsPath Then
                'we are on a new gp - we need to redraw
                lastPolygon = graphicsPath

                ' lastPolygon is set before Refresh because the Paint handler that Refresh runs
                ' draws lastPolygon. Swapping the order would outline the old region.
                Me.picDartBoard.Refresh()

                'display tool tip for polygon
                ToolTip1.SetToolTip(Me.picDartBoard, polygonNames.Item(graphicsPath) & "  =  " & fnGivePointsForPolygon(polygonNames.Item(graphicsPath)))
            End If
        Else
            'we are not on any polygon
            'do we need to redraw
            If lastPolygon IsNot Nothing Then
                ' Cleared before the Refresh so Paint draws no outline.
                lastPolygon = Nothing

                Me.picDartBoard.Refresh()

                'no longer show tool tip
                ToolTip1.SetToolTip(Me.picDartBoard, "")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Turns a region name into its points: "S14" gives 14, "D14" gives 28 and "T14" gives 42. A B
    ''' name is taken as written, so "B50" gives 50 and "B25" gives 25. Any other first letter,
    ''' including an empty name, falls through and returns the Integer default 0. A suffix that
    ''' isn't a whole number makes CInt throw.
    ''' </summary>
    Private Function fnGivePointsForPolygon(ByVal sWhatPolygon As String) As Integer
        Dim sFirst As String = Mid(sWhatPolygon, 1, 1)
        'S14
        If sFirst = "S" Then
            ' Mid from position 2 with length Len - 1 is everything after the letter, e.g. "D12"
            ' gives "12".
            Return CInt(Mid(sWhatPolygon, 2, Len(sWhatPolygon) - 1))
        ElseIf sFirst = "D" Then
            Return CInt(Mid(sWhatPolygon, 2, Len(sWhatPolygon) - 1)) * 2
        ElseIf sFirst = "T" Then
            Return CInt(Mid(sWhatPolygon, 2, Len(sWhatPolygon) - 1)) * 3
        ElseIf sFirst = "B" Then
            Return CInt(Mid(sWhatPolygon, 2, Len(sWhatPolygon) - 1))
        End If
    End Function

    ''' <summary>
    ''' Outlines only the region last found under the pointer. Nothing is drawn while the pointer is
    ''' off every region.
    ''' </summary>
    Private Sub picDartBoard_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles picDartBoard.Paint
        If Not lastPolygon Is Nothing Then
            ' Width 0 draws a one-pixel line whatever the graphics transform. The pen is disposed
            ' each time because Paint runs on every Refresh.
            Dim pen As New System.Drawing.Pen(System.Drawing.Color.Blue, 0)
            'highlight the lastPolygon
            e.Graphics.DrawPath(pen, lastPolygon)
            pen.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Same first-match search as MouseMove. There is no check on e.Button, so any mouse button
    ''' records a dart. A click outside every region records nothing.
    ''' </summary>
    Private Sub picDartBoard_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picDartBoard.MouseDown
        Dim graphicsPath As System.Drawing.Drawing2D.GraphicsPath = Nothing

        'find out if a polygon is beneath the mouse
        For Each graphicsPath In polygons
            If graphicsPath.IsVisible(e.X, e.Y) Then
                Exit For
            End If
            graphicsPath = Nothing
        Next

        If Not graphicsPath Is Nothing Then
            'dart clicked on this polygon
            sbDartThrown(polygonNames.Item(graphicsPath))
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Records one dart in the next free slot. The name is parsed the same way as in
    ''' fnGivePointsForPolygon, plus "0" for a miss. Any other letter leaves iPoints at 0.
    ''' </summary>
    Private Sub sbDartThrown(ByVal sWhatPolygon As String)
        Dim iPoints As Integer
        Dim sFirst As String = Mid(sWhatPolygon, 1, 1)
        ' A click with all three slots taken records no dart, so the last dart stays as it was.
        If iCurDart <= 3 Then sDLastDart = sFirst
        If sFirst = "S" Then
            iPoints = CInt(Mid(sWhatPolygon, 2, Len(sWhatPolygon) - 1))
        ElseIf sFirst = "D" Then
            iPoints = CInt(Mid(sWhatPolygon, 2, Len(sWhatPolygon) - 1)) * 2
        ElseIf sFirst = "T" Then
            iPoints = CInt(Mid(sWhatPolygon, 2, Len(sWhatPolygon) - 1)) * 3
        ElseIf sFirst = "B" Then
            iPoints = CInt(Mid(sWhatPolygon, 2, Len(sWhatPolygon) - 1))
        ElseIf sFirst = "0" Then
            'missed dart
            iPoints = 0
        End If

        If iPoints > iHighestThrow Then
            iHighestThrow = iPoints
        End If

        ' Each slot's label keeps that dart's score as text. sbUndoDart reads it back with CInt to
        ' take the points off again, and takes the letter kept in Tag back as the last dart.
        If iCurDart = 1 Then
            lblDart1Score.Text = iPoints.ToString()
            lblDart1Score.Tag = sFirst
            lblDart1Score.Visible = True
            lblUndoDart1.Visible = True
            picDart1.Visible = True
            ' Adds the dart to the running total, e.g. "100" plus T14 (42) gives "142".
            ' txtCurScore must hold a whole number or CInt throws.
            txtCurScore.Text = CStr(CInt(txtCurScore.Text) + iPoints)
            iCurDart = iCurDart + 1
        ElseIf iCurDart = 2 Then
            lblDart2Score.Text = iPoints.ToString()
            lblDart2Score.Tag = sFirst
            lblDart2Score.Visible = True
            lblUndoDart2.Visible = True
            picDart2.Visible = True
            txtCurScore.Text = CStr(CInt(txtCurScore.Text) + iPoints)
            iCurDart = iCurDart + 1
        ElseIf iCurDart = 3 Then
            lblDart3Score.Text = iPoints.ToString()
            lblDart3Score.Visible = True
            lblUndoDart3.Visible = True
            picDart3.Visible = True
            txtCurScore.Text = CStr(CInt(txtCurScore.Text) + iPoints)
            iCurDart = iCurDart + 1
        End If
    End Sub

    Private Sub lblUndoDart1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblUndoDart1.Click
        sbUndoDart(1)
    End Sub

    Private Sub lblUndoDart2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblUndoDart2.Click
        sbUndoDart(2)
    End Sub

    Private Sub lblUndoDart3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblUndoDart3.Click
        sbUndoDart(3)
    End Sub

    Private Sub cmdMissedDart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMissedDart.Click
        ' "0" records a dart worth 0 points and still uses up a slot.
        sbDartThrown("0")
    End Sub
    ''' <summary>
    ''' Undoing dart n also removes every later dart. It subtracts their label values from
    ''' txtCurScore and sets iCurDart back to n, so the next click refills that slot, and dart n - 1
    ''' becomes the last dart again. Example: 100 followed by darts of 20, 5 and 1 gives 126, and
    ''' undoing dart 2 takes off 5 + 1 to leave 120.
    ''' </summary>
    Private Sub sbUndoDart(ByVal iWhatDart As Integer)
        'this sub is used to undo the current dart that is thrown
        If iWhatDart = 1 Then
            'undo dart 1
            txtCurScore.Text = CStr(CInt(txtCurScore.Text) - (CInt(lblDart1Score.Text) + CInt(lblDart2Score.Text) + CInt(lblDart3Score.Text)))
            'and let the dart become invisible
            picDart1.Visible = False
            picDart2.Visible = False
            picDart3.Visible = False
            'and let the lab's become invisible
            lblDart1Score.Text = "0"
            lblDart2Score.Text = "0"
            lblDart3Score.Text = "0"
            lblDart1Score.Visible = False
            lblDart2Score.Visible = False
            lblDart3Score.Visible = False
            'also let the undodart's become invisible
            lblUndoDart1.Visible = False
            lblUndoDart2.Visible = False
            lblUndoDart3.Visible = False

            iCurDart = 1
            sDLastDart = ""
        ElseIf iWhatDart = 2 Then
            'undo dart 2
            txtCurScore.Text = CStr(CInt(txtCurScore.Text) - (CInt(lblDart2Score.Text) + CInt(lblDart3Score.Text)))
            'and let the dart become invisible
            picDart2.Visible = False
            picDart3.Visible = False
            'and let the lab's become invisible
            lblDart2Score.Text = "0"
            lblDart3Score.Text = "0"
            lblDart2Score.Visible = False
            lblDart3Score.Visible = False
            'also let the undodart's become invisible
            lblUndoDart2.Visible = False
            lblUndoDart3.Visible = False

            iCurDart = 2
            sDLastDart = lblDart1Score.Tag
        ElseIf iWhatDart = 3 Then
            'undo dart 3
            txtCurScore.Text = CStr(CInt(txtCurScore.Text) - CInt(lblDart3Score.Text))
            'and let the dart become invisible
            picDart3.Visible = False
            'and let the lab's become invisible
            lblDart3Score.Text = "0"
            lblDart3Score.Visible = False
            'also let the undodart's become invisible
            lblUndoDart3.Visible = False

            iCurDart = 3
            sDLastDart = lblDart2Score.Tag
        End If
    End Sub

    ''' <summary>
    ''' Non-numeric text is replaced by 3 without a message. An even number shows the message and is
    ''' reset to 3.
    ''' </summary>
    Private Sub txtBestOfLegs_LostFocus1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBestOfLegs.LostFocus
        If Not IsNumeric(txtBestOfLegs.Text) Then
            txtBestOfLegs.Text = "3"
            Exit Sub
        End If
        ' Parity is checked on CInt's result. Decimals are rounded first, so "4.6" tests as 5.
        ' Negative odd numbers give -1 and pass. A number beyond Integer range makes CInt throw.
        If CInt(txtBestOfLegs.Text) Mod 2 = 0 Then
            ' An odd count makes (n + 1) / 2 a clear majority, e.g. best of 5 is won with 3.
            MsgBox("hallo The value for Best Of Legs must be an ODD VALUE!" & vbCrLf & vbCrLf & "For example: 3 (Two out of 3)" & vbCrLf & "Which means that if a player won 2 legs, then he won that set.")
            txtBestOfLegs.Text = "3"
        End If
    End Sub


    Private Sub txtBestOfSets_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBestOfSets.TextChanged

    End Sub

    ''' <summary>
    ''' Same rules as Best Of Legs, applied to sets.
    ''' </summary>
    Private Sub txtBestOfSets_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBestOfSets.LostFocus
        If Not IsNumeric(txtBestOfSets.Text) Then
            txtBestOfSets.Text = "3"
            Exit Sub
        End If
        If CInt(txtBestOfSets.Text) Mod 2 = 0 Then
            MsgBox("hallo The value for Best Of Sets must be an ODD VALUE!" & vbCrLf & vbCrLf & "For example: 3 (Two out of 3)" & vbCrLf & "Which means that if a player won 2 sets, then he won.")
            txtBestOfSets.Text = "3"
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.partner-site.example/")
    End Sub

End Class
