' Builds thirty-two closed GraphicsPath shapes from fixed pixel coordinates. Each shape is
' registered twice: once in the form's polygons collection, and once in polygonNames, paired with
' a text label. Both subs reuse one 13-element Point array: for each shape they overwrite every
' entry, wrap the points in a fresh GraphicsPath, and hand that path to both collections. Labels
' are D, S or T followed by a number, and each number gets four shapes added in the order D, S, T,
' S. Two distinct paths therefore share each S label. Neither sub reads anything the other writes.
Imports System.Drawing.Drawing2D

Partial Public Class frmGame
	Inherits System.Windows.Forms.Form

#Region " Polygon code "
	''' <summary>
	''' Adds the groups for 2, 17, 3 and 19, in that order. Within each group the D shape lies
	''' farthest from a cluster of tip points at roughly x 275 to 316, y 296 to 322. The first S
	''' shape comes next, then the T shape, and the second S shape runs inward until it ends in that
	''' cluster.
	''' </summary>
	Private Sub sbMakeThePolygons3()
		Dim gp As GraphicsPath
		Dim pp As Point()

		' New Point(12) allocates thirteen elements, indexes 0 to 12. Every shape below writes all
		' thirteen, so no coordinate from the previous shape carries into the next one.
		pp = New Point(12) {}
		pp(0).X = 455
		pp(0).Y = 456
		pp(1).X = 443
		pp(1).Y = 467
		pp(2).X = 431
		pp(2).Y = 476
		pp(3).X = 422
		pp(3).Y = 483
		pp(4).X = 410
		pp(4).Y = 491
		pp(5).X = 401
		pp(5).Y = 496
		pp(6).X = 396
		pp(6).Y = 487
		pp(7).X = 406
		pp(7).Y = 482
		pp(8).X = 414
		pp(8).Y = 477
		pp(9).X = 426
		pp(9).Y = 469
		pp(10).X = 437
		pp(10).Y = 460
		pp(11).X = 448
		pp(11).Y = 450
		' pp(12) repeats pp(0) at (455,456). AddPolygon closes the figure by itself, so the repeat
		' only adds a zero-length closing edge and leaves the outline unchanged.
		pp(12).X = 455
		pp(12).Y = 456

		' A new GraphicsPath is needed for each shape. AddPolygon stores these points in the path,
		' so rewriting pp for the next shape does not alter this one. Each path is also a separate
		' object, which keeps each entry in polygonNames distinct.
		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		' The label is tied to this particular path object, not to a place on the form. The fourth
		' shape of this group is labelled "S2" too, so a label can map back from two different
		' paths.
		polygonNames.Add(gp, "D2")

		pp(0).X = 445
		pp(0).Y = 447
		pp(1).X = 434
		pp(1).Y = 457
		pp(2).X = 423
		pp(2).Y = 466
		pp(3).X = 413
		pp(3).Y = 473
		pp(4).X = 402
		pp(4).Y = 480
		pp(5).X = 395
		pp(5).Y = 484
		pp(6).X = 365
		pp(6).Y = 424
		pp(7).X = 373
		pp(7).Y = 420
		pp(8).X = 383
		pp(8).Y = 413
		pp(9).X = 390
		pp(9).Y = 407
		pp(10).X = 398
		pp(10).Y = 399
		' pp(10) and pp(11) are the same point (398,399). A repeated vertex adds a zero-length
		' edge and does not change the enclosed area. This is how outlines with fewer real corners
		' fill the fixed thirteen slots.
		pp(11).X = 398
		pp(11).Y = 399
		pp(12).X = 445
		pp(12).Y = 447

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "S2")

		pp(0).X = 395
		pp(0).Y = 396
		pp(1).X = 390
		pp(1).Y = 401
		pp(2).X = 384
		pp(2).Y = 406
		pp(3).X = 375
		pp(3).Y = 413
		pp(4).X = 367
		pp(4).Y = 418
		pp(5).X = 364
		pp(5).Y = 420
		pp(6).X = 359
		pp(6).Y = 411
		pp(7).X = 365
		pp(7).Y = 408
		pp(8).X = 371
		pp(8).Y = 404
		pp(9).X = 377
		pp(9).Y = 400
		pp(10).X = 384
		pp(10).Y = 394
		pp(11).X = 388
		pp(11).Y = 390
		pp(12).X = 395
		pp(12).Y = 396

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "T2")

		' Second shape labelled S2. pp(5) to pp(8) all sit at (310,318) and pp(9) to pp(11) at
		' (314,316). The outline therefore has seven distinct corners, and its narrow inner end
		' touches the tip cluster.
		pp(0).X = 386
		pp(0).Y = 387
		pp(1).X = 379
		pp(1).Y = 393
		pp(2).X = 374
		pp(2).Y = 398
		pp(3).X = 366
		pp(3).Y = 403
		pp(4).X = 357
		pp(4).Y = 408
		pp(5).X = 310
		pp(5).Y = 318
		pp(6).X = 310
		pp(6).Y = 318
		pp(7).X = 310
		pp(7).Y = 318
		pp(8).X = 310
		pp(8).Y = 318
		pp(9).X = 314
		pp(9).Y = 316
		pp(10).X = 314
		pp(10).Y = 316
		pp(11).X = 314
		pp(11).Y = 316
		pp(12).X = 386
		pp(12).Y = 387

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "S2")

		pp(0).X = 397
		pp(0).Y = 498
		pp(1).X = 386
		pp(1).Y = 503
		pp(2).X = 373
		pp(2).Y = 508
		pp(3).X = 361
		pp(3).Y = 512
		pp(4).X = 345
		pp(4).Y = 516
		pp(5).X = 335
		pp(5).Y = 519
		pp(6).X = 334
		pp(6).Y = 509
		pp(7).X = 344
		pp(7).Y = 508
		pp(8).X = 354
		pp(8).Y = 505
		pp(9).X = 363
		pp(9).Y = 502
		pp(10).X = 376
		pp(10).Y = 498
		pp(11).X = 393
		pp(11).Y = 490
		pp(12).X = 397
		pp(12).Y = 498

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "D17")

		pp(0).X = 390
		pp(0).Y = 486
		pp(1).X = 381
		pp(1).Y = 490
		pp(2).X = 371
		pp(2).Y = 494
		pp(3).X = 359
		pp(3).Y = 498
		pp(4).X = 349
		pp(4).Y = 501
		pp(5).X = 333
		pp(5).Y = 505
		pp(6).X = 323
		pp(6).Y = 438
		pp(7).X = 331
		pp(7).Y = 436
		pp(8).X = 338
		pp(8).Y = 434
		pp(9).X = 348
		pp(9).Y = 431
		pp(10).X = 356
		pp(10).Y = 429
		pp(11).X = 360
		pp(11).Y = 427
		pp(12).X = 390
		pp(12).Y = 486

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "S17")

		' Worked bounds for T17: x runs 321 to 359 and y 414 to 434. At x = 340 the inner edge,
		' between (337,422) and (344,419), is near y 420.7. The outer edge, between (345,428) and
		' (338,430), is near y 429.4. So (340,424) falls inside this shape.
		pp(0).X = 359
		pp(0).Y = 422
		pp(1).X = 352
		pp(1).Y = 425
		pp(2).X = 345
		pp(2).Y = 428
		pp(3).X = 338
		pp(3).Y = 430
		pp(4).X = 331
		pp(4).Y = 432
		pp(5).X = 322
		pp(5).Y = 434
		pp(6).X = 321
		pp(6).Y = 426
		pp(7).X = 329
		pp(7).Y = 424
		pp(8).X = 337
		pp(8).Y = 422
		pp(9).X = 344
		pp(9).Y = 419
		pp(10).X = 350
		pp(10).Y = 417
		pp(11).X = 355
		pp(11).Y = 414
		pp(12).X = 359
		pp(12).Y = 422

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "T17")

		' Second shape labelled S17. pp(6) to pp(9) repeat (304,322) and pp(10) to pp(11) repeat
		' (308,321), so its inner end sits just left of the second S2 tip at (310,318).
		pp(0).X = 353
		pp(0).Y = 411
		pp(1).X = 347
		pp(1).Y = 413
		pp(2).X = 340
		pp(2).Y = 416
		pp(3).X = 334
		pp(3).Y = 418
		pp(4).X = 328
		pp(4).Y = 420
		pp(5).X = 320
		pp(5).Y = 422
		pp(6).X = 304
		pp(6).Y = 322
		pp(7).X = 304
		pp(7).Y = 322
		pp(8).X = 304
		pp(8).Y = 322
		pp(9).X = 304
		pp(9).Y = 322
		pp(10).X = 308
		pp(10).Y = 321
		pp(11).X = 308
		pp(11).Y = 321
		pp(12).X = 353
		pp(12).Y = 411

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "S17")

		' pp(11) and pp(12) both repeat the starting point (331,520). This outline has eleven
		' distinct corners, with the two repeats padding the array.
		pp(0).X = 331
		pp(0).Y = 520
		pp(1).X = 318
		pp(1).Y = 521
		pp(2).X = 301
		pp(2).Y = 522
		pp(3).X = 284
		pp(3).Y = 522
		pp(4).X = 271
		pp(4).Y = 521
		pp(5).X = 264
		pp(5).Y = 520
		pp(6).X = 266
		pp(6).Y = 510
		pp(7).X = 284
		pp(7).Y = 513
		pp(8).X = 302
		pp(8).Y = 513
		pp(9).X = 315
		pp(9).Y = 512
		pp(10).X = 329
		pp(10).Y = 510
		pp(11).X = 331
		pp(11).Y = 520
		pp(12).X = 331
		pp(12).Y = 520

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "D3")

		' pp(8) and pp(9) are both (305,441), and pp(11) and pp(12) both equal pp(0) at (329,506).
		' The duplicates only pad the array to thirteen entries.
		pp(0).X = 329
		pp(0).Y = 506
		pp(1).X = 312
		pp(1).Y = 508
		pp(2).X = 299
		pp(2).Y = 509
		pp(3).X = 281
		pp(3).Y = 509
		pp(4).X = 267
		pp(4).Y = 507
		pp(5).X = 277
		pp(5).Y = 440
		pp(6).X = 289
		pp(6).Y = 441
		pp(7).X = 295
		pp(7).Y = 441
		pp(8).X = 305
		pp(8).Y = 441
		pp(9).X = 305
		pp(9).Y = 441
		pp(10).X = 319
		pp(10).Y = 440
		pp(11).X = 329
		pp(11).Y = 506
		pp(12).X = 329
		pp(12).Y = 506

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "S3")

		pp(0).X = 316
		pp(0).Y = 426
		pp(1).X = 318
		pp(1).Y = 435
		pp(2).X = 309
		pp(2).Y = 437
		pp(3).X = 302
		pp(3).Y = 437
		pp(4).X = 293
		pp(4).Y = 437
		pp(5).X = 278
		pp(5).Y = 436
		pp(6).X = 279
		pp(6).Y = 426
		pp(7).X = 286
		pp(7).Y = 427
		pp(8).X = 295
		pp(8).Y = 427
		pp(9).X = 308
		pp(9).Y = 427
		pp(10).X = 313
		pp(10).Y = 426
		pp(11).X = 316
		pp(11).Y = 426
		pp(12).X = 316
		pp(12).Y = 426

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "T3")

		' Second shape labelled S3. pp(6) through pp(11) are six copies of (300,321) and pp(5) is
		' (296,321), so this wedge ends in a four-pixel-wide tip inside the cluster.
		pp(0).X = 316
		pp(0).Y = 423
		pp(1).X = 304
		pp(1).Y = 423
		pp(2).X = 293
		pp(2).Y = 424
		pp(3).X = 286
		pp(3).Y = 423
		pp(4).X = 280
		pp(4).Y = 423
		pp(5).X = 296
		pp(5).Y = 321
		pp(6).X = 300
		pp(6).Y = 321
		pp(7).X = 300
		pp(7).Y = 321
		pp(8).X = 300
		pp(8).Y = 321
		pp(9).X = 300
		pp(9).Y = 321
		pp(10).X = 300
		pp(10).Y = 321
		pp(11).X = 300
		pp(11).Y = 321
		pp(12).X = 316
		pp(12).Y = 423

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "S3")

		pp(0).X = 262
		pp(0).Y = 510
		pp(1).X = 261
		pp(1).Y = 519
		pp(2).X = 250
		pp(2).Y = 517
		pp(3).X = 240
		pp(3).Y = 515
		pp(4).X = 231
		pp(4).Y = 512
		pp(5).X = 221
		pp(5).Y = 509
		pp(6).X = 208
		pp(6).Y = 504
		pp(7).X = 198
		pp(7).Y = 499
		pp(8).X = 202
		pp(8).Y = 491
		pp(9).X = 220
		pp(9).Y = 500
		pp(10).X = 242
		pp(10).Y = 507
		pp(11).X = 249
		pp(11).Y = 508
		pp(12).X = 262
		pp(12).Y = 510

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "D19")

		' The S19 outline starts on its upper-right corner (274,438) rather than on the outer
		' edge. The starting vertex does not affect the closed shape AddPolygon produces.
		pp(0).X = 274
		pp(0).Y = 438
		pp(1).X = 262
		pp(1).Y = 506
		pp(2).X = 249
		pp(2).Y = 503
		pp(3).X = 232
		pp(3).Y = 498
		pp(4).X = 217
		pp(4).Y = 492
		pp(5).X = 205
		pp(5).Y = 487
		pp(6).X = 236
		pp(6).Y = 427
		pp(7).X = 244
		pp(7).Y = 431
		pp(8).X = 252
		pp(8).Y = 434
		pp(9).X = 262
		pp(9).Y = 437
		pp(10).X = 262
		pp(10).Y = 437
		pp(11).X = 262
		pp(11).Y = 437
		pp(12).X = 274
		pp(12).Y = 438

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "S19")

		pp(0).X = 276
		pp(0).Y = 426
		pp(1).X = 275
		pp(1).Y = 434
		pp(2).X = 269
		pp(2).Y = 433
		pp(3).X = 259
		pp(3).Y = 431
		pp(4).X = 251
		pp(4).Y = 428
		pp(5).X = 245
		pp(5).Y = 426
		pp(6).X = 238
		pp(6).Y = 423
		pp(7).X = 242
		pp(7).Y = 415
		pp(8).X = 246
		pp(8).Y = 417
		pp(9).X = 251
		pp(9).Y = 419
		pp(10).X = 260
		pp(10).Y = 422
		pp(11).X = 266
		pp(11).Y = 424
		pp(12).X = 276
		pp(12).Y = 426

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "T19")

		' Second shape labelled S19. Its tip, (290,321) plus five copies of (292,322), lies left
		' of the S3 tip. This continues the order in which each group's tip moves leftward along
		' the cluster.
		pp(0).X = 276
		pp(0).Y = 421
		pp(1).X = 269
		pp(1).Y = 420
		pp(2).X = 263
		pp(2).Y = 418
		pp(3).X = 257
		pp(3).Y = 416
		pp(4).X = 251
		pp(4).Y = 414
		pp(5).X = 245
		pp(5).Y = 411
		pp(6).X = 290
		pp(6).Y = 321
		pp(7).X = 292
		pp(7).Y = 322
		pp(8).X = 292
		pp(8).Y = 322
		pp(9).X = 292
		pp(9).Y = 322
		pp(10).X = 292
		pp(10).Y = 322
		pp(11).X = 292
		pp(11).Y = 322
		pp(12).X = 276
		pp(12).Y = 421

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "S19")
	End Sub
	''' <summary>
	''' Adds the groups for 7, 16, 8 and 11 with the same D, S, T, S order and the same reused
	''' array. The second S shapes here end at tips between about x 275 and 287 and y 296 and 318.
	''' Those tips sit left of and above the tips made by sbMakeThePolygons3.
	''' </summary>
	Private Sub sbMakeThePolygons4()
		Dim gp As GraphicsPath
		Dim pp As Point()

		' The array is allocated afresh here because pp is local to each sub. The thirteen-slot
		' size matches sbMakeThePolygons3, and every shape again writes all thirteen entries.
		pp = New Point(12) {}
		pp(0).X = 194
		pp(0).Y = 497
		pp(1).X = 180
		pp(1).Y = 489
		pp(2).X = 167
		pp(2).Y = 480
		pp(3).X = 153
		pp(3).Y = 469
		pp(4).X = 142
		pp(4).Y = 459
		pp(5).X = 148
		pp(5).Y = 452
		pp(6).X = 157
		pp(6).Y = 461
		pp(7).X = 166
		pp(7).Y = 468
		pp(8).X = 175
		pp(8).Y = 475
		pp(9).X = 183
		pp(9).Y = 480
		pp(10).X = 193
		pp(10).Y = 486
		pp(11).X = 198
		pp(11).Y = 488
		pp(12).X = 194
		pp(12).Y = 497

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "D7")

		' pp(11), pp(12) and pp(0) are all (200,485), so the outline has eleven distinct corners.
		' The two trailing copies only close and pad it.
		pp(0).X = 200
		pp(0).Y = 485
		pp(1).X = 181
		pp(1).Y = 474
		pp(2).X = 163
		pp(2).Y = 461
		pp(3).X = 151
		pp(3).Y = 450
		pp(4).X = 199
		pp(4).Y = 401
		pp(5).X = 204
		pp(5).Y = 406
		pp(6).X = 210
		pp(6).Y = 411
		pp(7).X = 214
		pp(7).Y = 414
		pp(8).X = 220
		pp(8).Y = 418
		pp(9).X = 226
		pp(9).Y = 422
		pp(10).X = 232
		pp(10).Y = 425
		pp(11).X = 200
		pp(11).Y = 485
		pp(12).X = 200
		pp(12).Y = 485

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "S7")

		pp(0).X = 238
		pp(0).Y = 412
		pp(1).X = 233
		pp(1).Y = 421
		pp(2).X = 225
		pp(2).Y = 416
		pp(3).X = 215
		pp(3).Y = 409
		pp(4).X = 207
		pp(4).Y = 403
		pp(5).X = 203
		pp(5).Y = 399
		pp(6).X = 209
		pp(6).Y = 392
		pp(7).X = 213
		pp(7).Y = 396
		pp(8).X = 218
		pp(8).Y = 400
		pp(9).X = 223
		pp(9).Y = 404
		pp(10).X = 228
		pp(10).Y = 407
		pp(11).X = 232
		pp(11).Y = 410
		pp(12).X = 238
		pp(12).Y = 412

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "T7")

		' Second shape labelled S7. pp(4) is (285,316), and pp(5) to pp(11) are seven copies of
		' (287,318). That makes a two-pixel inner tip next to the second S19 tip at (292,322).
		pp(0).X = 240
		pp(0).Y = 410
		pp(1).X = 230
		pp(1).Y = 404
		pp(2).X = 221
		pp(2).Y = 397
		pp(3).X = 212
		pp(3).Y = 389
		pp(4).X = 285
		pp(4).Y = 316
		pp(5).X = 287
		pp(5).Y = 318
		pp(6).X = 287
		pp(6).Y = 318
		pp(7).X = 287
		pp(7).Y = 318
		pp(8).X = 287
		pp(8).Y = 318
		pp(9).X = 287
		pp(9).Y = 318
		pp(10).X = 287
		pp(10).Y = 318
		pp(11).X = 287
		pp(11).Y = 318
		pp(12).X = 240
		pp(12).Y = 410

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "S7")

		pp(0).X = 100
		pp(0).Y = 403
		pp(1).X = 106
		pp(1).Y = 412
		pp(2).X = 113
		pp(2).Y = 423
		pp(3).X = 120
		pp(3).Y = 432
		pp(4).X = 127
		pp(4).Y = 442
		pp(5).X = 138
		pp(5).Y = 455
		pp(6).X = 144
		pp(6).Y = 449
		pp(7).X = 136
		pp(7).Y = 440
		pp(8).X = 127
		pp(8).Y = 428
		pp(9).X = 117
		pp(9).Y = 414
		pp(10).X = 111
		pp(10).Y = 405
		pp(11).X = 109
		pp(11).Y = 399
		pp(12).X = 100
		pp(12).Y = 403

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "D16")

		pp(0).X = 147
		pp(0).Y = 445
		pp(1).X = 139
		pp(1).Y = 435
		pp(2).X = 129
		pp(2).Y = 423
		pp(3).X = 122
		pp(3).Y = 412
		pp(4).X = 113
		pp(4).Y = 398
		pp(5).X = 173
		pp(5).Y = 367
		pp(6).X = 176
		pp(6).Y = 373
		pp(7).X = 181
		pp(7).Y = 380
		pp(8).X = 186
		pp(8).Y = 387
		pp(9).X = 192
		pp(9).Y = 394
		pp(10).X = 196
		pp(10).Y = 398
		pp(11).X = 147
		pp(11).Y = 445
		pp(12).X = 147
		pp(12).Y = 445

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "S16")

		pp(0).X = 199
		pp(0).Y = 395
		pp(1).X = 195
		pp(1).Y = 389
		pp(2).X = 189
		pp(2).Y = 382
		pp(3).X = 184
		pp(3).Y = 375
		pp(4).X = 179
		pp(4).Y = 367
		pp(5).X = 177
		pp(5).Y = 364
		pp(6).X = 185
		pp(6).Y = 360
		pp(7).X = 188
		pp(7).Y = 365
		pp(8).X = 193
		pp(8).Y = 373
		pp(9).X = 197
		pp(9).Y = 379
		pp(10).X = 201
		pp(10).Y = 384
		pp(11).X = 206
		pp(11).Y = 388
		pp(12).X = 199
		pp(12).Y = 395

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "T16")

		' Second shape labelled S16. pp(4) is (278,311) followed by seven copies of (281,315). Its
		' tip lies above and left of the S7 tip, keeping the tips stepping around the cluster.
		pp(0).X = 209
		pp(0).Y = 385
		pp(1).X = 202
		pp(1).Y = 377
		pp(2).X = 195
		pp(2).Y = 367
		pp(3).X = 190
		pp(3).Y = 358
		pp(4).X = 278
		pp(4).Y = 311
		pp(5).X = 281
		pp(5).Y = 315
		pp(6).X = 281
		pp(6).Y = 315
		pp(7).X = 281
		pp(7).Y = 315
		pp(8).X = 281
		pp(8).Y = 315
		pp(9).X = 281
		pp(9).Y = 315
		pp(10).X = 281
		pp(10).Y = 315
		pp(11).X = 281
		pp(11).Y = 315
		pp(12).X = 209
		pp(12).Y = 385

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "S16")

		pp(0).X = 98
		pp(0).Y = 398
		pp(1).X = 92
		pp(1).Y = 387
		pp(2).X = 87
		pp(2).Y = 372
		pp(3).X = 82
		pp(3).Y = 356
		pp(4).X = 78
		pp(4).Y = 336
		pp(5).X = 87
		pp(5).Y = 334
		pp(6).X = 89
		pp(6).Y = 346
		pp(7).X = 92
		pp(7).Y = 358
		pp(8).X = 95
		pp(8).Y = 369
		pp(9).X = 98
		pp(9).Y = 377
		pp(10).X = 101
		pp(10).Y = 385
		pp(11).X = 106
		pp(11).Y = 394
		pp(12).X = 98
		pp(12).Y = 398

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "D8")

		' pp(8) through pp(11) are four copies of (171,362). The outer side of this S8 shape
		' therefore closes straight back to pp(0) at (110,393).
		pp(0).X = 110
		pp(0).Y = 393
		pp(1).X = 104
		pp(1).Y = 380
		pp(2).X = 96
		pp(2).Y = 358
		pp(3).X = 91
		pp(3).Y = 334
		pp(4).X = 159
		pp(4).Y = 323
		pp(5).X = 161
		pp(5).Y = 333
		pp(6).X = 163
		pp(6).Y = 343
		pp(7).X = 166
		pp(7).Y = 352
		pp(8).X = 171
		pp(8).Y = 362
		pp(9).X = 171
		pp(9).Y = 362
		pp(10).X = 171
		pp(10).Y = 362
		pp(11).X = 171
		pp(11).Y = 362
		pp(12).X = 110
		pp(12).Y = 393

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "S8")

		pp(0).X = 174
		pp(0).Y = 360
		pp(1).X = 170
		pp(1).Y = 350
		pp(2).X = 166
		pp(2).Y = 339
		pp(3).X = 162
		pp(3).Y = 323
		pp(4).X = 172
		pp(4).Y = 321
		pp(5).X = 173
		pp(5).Y = 329
		pp(6).X = 175
		pp(6).Y = 336
		pp(7).X = 178
		pp(7).Y = 344
		pp(8).X = 180
		pp(8).Y = 350
		pp(9).X = 183
		pp(9).Y = 355
		pp(10).X = 183
		pp(10).Y = 355
		pp(11).X = 183
		pp(11).Y = 355
		pp(12).X = 174
		pp(12).Y = 360

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "T8")

		' Second shape labelled S8. pp(4) to pp(9) are six copies of (277,303) and pp(10) to
		' pp(11) are (277,307). Its tip is a vertical four-pixel edge rather than a single point.
		pp(0).X = 187
		pp(0).Y = 354
		pp(1).X = 182
		pp(1).Y = 344
		pp(2).X = 179
		pp(2).Y = 333
		pp(3).X = 176
		pp(3).Y = 321
		pp(4).X = 277
		pp(4).Y = 303
		pp(5).X = 277
		pp(5).Y = 303
		pp(6).X = 277
		pp(6).Y = 303
		pp(7).X = 277
		pp(7).Y = 303
		pp(8).X = 277
		pp(8).Y = 303
		pp(9).X = 277
		pp(9).Y = 303
		pp(10).X = 277
		pp(10).Y = 307
		pp(11).X = 277
		pp(11).Y = 307
		pp(12).X = 187
		pp(12).Y = 354

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "S8")

		' pp(10) and pp(11) both sit at (86,330). D11 is the leftmost band here, spanning x 75 to
		' 86, and runs almost vertically from y 267 to 331.
		pp(0).X = 77
		pp(0).Y = 331
		pp(1).X = 76
		pp(1).Y = 319
		pp(2).X = 75
		pp(2).Y = 304
		pp(3).X = 76
		pp(3).Y = 290
		pp(4).X = 78
		pp(4).Y = 267
		pp(5).X = 86
		pp(5).Y = 268
		pp(6).X = 85
		pp(6).Y = 276
		pp(7).X = 84
		pp(7).Y = 292
		pp(8).X = 84
		pp(8).Y = 308
		pp(9).X = 85
		pp(9).Y = 322
		pp(10).X = 86
		pp(10).Y = 330
		pp(11).X = 86
		pp(11).Y = 330
		pp(12).X = 77
		pp(12).Y = 331

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "D11")

		pp(0).X = 91
		pp(0).Y = 329
		pp(1).X = 89
		pp(1).Y = 314
		pp(2).X = 89
		pp(2).Y = 294
		pp(3).X = 90
		pp(3).Y = 281
		pp(4).X = 91
		pp(4).Y = 270
		pp(5).X = 158
		pp(5).Y = 279
		pp(6).X = 157
		pp(6).Y = 288
		pp(7).X = 157
		pp(7).Y = 296
		pp(8).X = 157
		pp(8).Y = 308
		pp(9).X = 157
		pp(9).Y = 318
		pp(10).X = 156
		pp(10).Y = 318
		pp(11).X = 156
		pp(11).Y = 318
		pp(12).X = 91
		pp(12).Y = 329

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "S11")

		pp(0).X = 162
		pp(0).Y = 318
		pp(1).X = 161
		pp(1).Y = 307
		pp(2).X = 161
		pp(2).Y = 296
		pp(3).X = 162
		pp(3).Y = 286
		pp(4).X = 163
		pp(4).Y = 280
		pp(5).X = 171
		pp(5).Y = 281
		pp(6).X = 170
		pp(6).Y = 288
		pp(7).X = 169
		pp(7).Y = 296
		pp(8).X = 169
		pp(8).Y = 307
		pp(9).X = 170
		pp(9).Y = 316
		pp(10).X = 170
		pp(10).Y = 316
		pp(11).X = 170
		pp(11).Y = 316
		pp(12).X = 162
		pp(12).Y = 318

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "T11")

		' Last shape added. Its tip, six copies of (275,296) and two of (275,299), is the highest
		' point of the whole cluster on screen, because Y grows downward. It is the final entry
		' either sub places in polygons and polygonNames.
		pp(0).X = 175
		pp(0).Y = 316
		pp(1).X = 174
		pp(1).Y = 305
		pp(2).X = 174
		pp(2).Y = 294
		pp(3).X = 176
		pp(3).Y = 283
		pp(4).X = 275
		pp(4).Y = 296
		pp(5).X = 275
		pp(5).Y = 296
		pp(6).X = 275
		pp(6).Y = 296
		pp(7).X = 275
		pp(7).Y = 296
		pp(8).X = 275
		pp(8).Y = 296
		pp(9).X = 275
		pp(9).Y = 296
		pp(10).X = 275
		pp(10).Y = 299
		pp(11).X = 275
		pp(11).Y = 299
		pp(12).X = 175
		pp(12).Y = 316

		gp = New GraphicsPath()
		gp.AddPolygon(pp)
		polygons.Add(gp)
		polygonNames.Add(gp, "S11")
	End Sub
#End Region

End Class
