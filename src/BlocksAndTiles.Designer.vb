Partial Class BlocksAndTiles
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button348 = New System.Windows.Forms.Button()
        Me.Button347 = New System.Windows.Forms.Button()
        Me.Button346 = New System.Windows.Forms.Button()
        Me.Button345 = New System.Windows.Forms.Button()
        Me.Button344 = New System.Windows.Forms.Button()
        Me.Button343 = New System.Windows.Forms.Button()
        Me.smb_sizable = New System.Windows.Forms.GroupBox()
        Me.Button357 = New System.Windows.Forms.Button()
        Me.smb_special = New System.Windows.Forms.GroupBox()
        Me.Button361 = New System.Windows.Forms.Button()
        Me.Button360 = New System.Windows.Forms.Button()
        Me.Button359 = New System.Windows.Forms.Button()
        Me.Button358 = New System.Windows.Forms.Button()
        Me.smb_misc = New System.Windows.Forms.GroupBox()
        Me.Button369 = New System.Windows.Forms.Button()
        Me.Button368 = New System.Windows.Forms.Button()
        Me.Button367 = New System.Windows.Forms.Button()
        Me.Button366 = New System.Windows.Forms.Button()
        Me.Button365 = New System.Windows.Forms.Button()
        Me.Button364 = New System.Windows.Forms.Button()
        Me.Button363 = New System.Windows.Forms.Button()
        Me.Button362 = New System.Windows.Forms.Button()
        Me.smb_pipes = New System.Windows.Forms.GroupBox()
        Me.Button376 = New System.Windows.Forms.Button()
        Me.Button375 = New System.Windows.Forms.Button()
        Me.Button374 = New System.Windows.Forms.Button()
        Me.Button373 = New System.Windows.Forms.Button()
        Me.Button372 = New System.Windows.Forms.Button()
        Me.Button371 = New System.Windows.Forms.Button()
        Me.Button370 = New System.Windows.Forms.Button()
        Me.smb_dungeon = New System.Windows.Forms.GroupBox()
        Me.Button383 = New System.Windows.Forms.Button()
        Me.Button382 = New System.Windows.Forms.Button()
        Me.Button381 = New System.Windows.Forms.Button()
        Me.Button380 = New System.Windows.Forms.Button()
        Me.Button379 = New System.Windows.Forms.Button()
        Me.Button378 = New System.Windows.Forms.Button()
        Me.Button377 = New System.Windows.Forms.Button()
        Me.Button395 = New System.Windows.Forms.Button()
        Me.Button394 = New System.Windows.Forms.Button()
        Me.Button393 = New System.Windows.Forms.Button()
        Me.Button392 = New System.Windows.Forms.Button()
        Me.Button391 = New System.Windows.Forms.Button()
        Me.Button390 = New System.Windows.Forms.Button()
        Me.Button389 = New System.Windows.Forms.Button()
        Me.Button388 = New System.Windows.Forms.Button()
        Me.Button387 = New System.Windows.Forms.Button()
        Me.Button386 = New System.Windows.Forms.Button()
        Me.Button385 = New System.Windows.Forms.Button()
        Me.Button384 = New System.Windows.Forms.Button()
        Me.smb_clouds = New System.Windows.Forms.GroupBox()
        Me.Button403 = New System.Windows.Forms.Button()
        Me.Button402 = New System.Windows.Forms.Button()
        Me.Button401 = New System.Windows.Forms.Button()
        Me.Button400 = New System.Windows.Forms.Button()
        Me.Button399 = New System.Windows.Forms.Button()
        Me.Button398 = New System.Windows.Forms.Button()
        Me.Button397 = New System.Windows.Forms.Button()
        Me.Button396 = New System.Windows.Forms.Button()
        Me.smw_tileset = New System.Windows.Forms.GroupBox()
        Me.smw_grass = New System.Windows.Forms.GroupBox()
        Me.Button443 = New System.Windows.Forms.Button()
        Me.Button442 = New System.Windows.Forms.Button()
        Me.Button441 = New System.Windows.Forms.Button()
        Me.Button440 = New System.Windows.Forms.Button()
        Me.Button439 = New System.Windows.Forms.Button()
        Me.Button438 = New System.Windows.Forms.Button()
        Me.Button437 = New System.Windows.Forms.Button()
        Me.Button436 = New System.Windows.Forms.Button()
        Me.Button435 = New System.Windows.Forms.Button()
        Me.Button434 = New System.Windows.Forms.Button()
        Me.Button433 = New System.Windows.Forms.Button()
        Me.Button432 = New System.Windows.Forms.Button()
        Me.Button431 = New System.Windows.Forms.Button()
        Me.Button430 = New System.Windows.Forms.Button()
        Me.Button429 = New System.Windows.Forms.Button()
        Me.Button428 = New System.Windows.Forms.Button()
        Me.Button427 = New System.Windows.Forms.Button()
        Me.Button426 = New System.Windows.Forms.Button()
        Me.Button425 = New System.Windows.Forms.Button()
        Me.Button424 = New System.Windows.Forms.Button()
        Me.Button423 = New System.Windows.Forms.Button()
        Me.Button422 = New System.Windows.Forms.Button()
        Me.Button421 = New System.Windows.Forms.Button()
        Me.Button420 = New System.Windows.Forms.Button()
        Me.Button419 = New System.Windows.Forms.Button()
        Me.Button418 = New System.Windows.Forms.Button()
        Me.Button417 = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Button416 = New System.Windows.Forms.Button()
        Me.Button415 = New System.Windows.Forms.Button()
        Me.Button414 = New System.Windows.Forms.Button()
        Me.Button413 = New System.Windows.Forms.Button()
        Me.Button412 = New System.Windows.Forms.Button()
        Me.Button411 = New System.Windows.Forms.Button()
        Me.Button410 = New System.Windows.Forms.Button()
        Me.Button409 = New System.Windows.Forms.Button()
        Me.Button408 = New System.Windows.Forms.Button()
        Me.Button407 = New System.Windows.Forms.Button()
        Me.Button406 = New System.Windows.Forms.Button()
        Me.Button405 = New System.Windows.Forms.Button()
        Me.Button404 = New System.Windows.Forms.Button()
        Me.smw_cave = New System.Windows.Forms.GroupBox()
        Me.Button455 = New System.Windows.Forms.Button()
        Me.Button454 = New System.Windows.Forms.Button()
        Me.Button453 = New System.Windows.Forms.Button()
        Me.Button452 = New System.Windows.Forms.Button()
        Me.Button451 = New System.Windows.Forms.Button()
        Me.Button450 = New System.Windows.Forms.Button()
        Me.Button449 = New System.Windows.Forms.Button()
        Me.Button448 = New System.Windows.Forms.Button()
        Me.Button447 = New System.Windows.Forms.Button()
        Me.Button446 = New System.Windows.Forms.Button()
        Me.Button445 = New System.Windows.Forms.Button()
        Me.Button444 = New System.Windows.Forms.Button()
        Me.Button468 = New System.Windows.Forms.Button()
        Me.Button467 = New System.Windows.Forms.Button()
        Me.Button466 = New System.Windows.Forms.Button()
        Me.Button465 = New System.Windows.Forms.Button()
        Me.Button464 = New System.Windows.Forms.Button()
        Me.Button463 = New System.Windows.Forms.Button()
        Me.Button462 = New System.Windows.Forms.Button()
        Me.Button461 = New System.Windows.Forms.Button()
        Me.Button460 = New System.Windows.Forms.Button()
        Me.Button459 = New System.Windows.Forms.Button()
        Me.Button458 = New System.Windows.Forms.Button()
        Me.Button457 = New System.Windows.Forms.Button()
        Me.Button456 = New System.Windows.Forms.Button()
        Me.Button469 = New System.Windows.Forms.Button()
        Me.smw_woods = New System.Windows.Forms.GroupBox()
        Me.Button474 = New System.Windows.Forms.Button()
        Me.Button473 = New System.Windows.Forms.Button()
        Me.Button472 = New System.Windows.Forms.Button()
        Me.Button471 = New System.Windows.Forms.Button()
        Me.Button470 = New System.Windows.Forms.Button()
        Me.smw_pipes = New System.Windows.Forms.GroupBox()
        Me.Button498 = New System.Windows.Forms.Button()
        Me.Button497 = New System.Windows.Forms.Button()
        Me.Button496 = New System.Windows.Forms.Button()
        Me.Button495 = New System.Windows.Forms.Button()
        Me.Button494 = New System.Windows.Forms.Button()
        Me.Button493 = New System.Windows.Forms.Button()
        Me.Button492 = New System.Windows.Forms.Button()
        Me.Button491 = New System.Windows.Forms.Button()
        Me.Button490 = New System.Windows.Forms.Button()
        Me.Button489 = New System.Windows.Forms.Button()
        Me.Button488 = New System.Windows.Forms.Button()
        Me.Button487 = New System.Windows.Forms.Button()
        Me.Button486 = New System.Windows.Forms.Button()
        Me.Button485 = New System.Windows.Forms.Button()
        Me.Button484 = New System.Windows.Forms.Button()
        Me.Button483 = New System.Windows.Forms.Button()
        Me.Button482 = New System.Windows.Forms.Button()
        Me.Button481 = New System.Windows.Forms.Button()
        Me.Button480 = New System.Windows.Forms.Button()
        Me.Button479 = New System.Windows.Forms.Button()
        Me.Button478 = New System.Windows.Forms.Button()
        Me.Button477 = New System.Windows.Forms.Button()
        Me.Button476 = New System.Windows.Forms.Button()
        Me.Button475 = New System.Windows.Forms.Button()
        Me.smw_ghost = New System.Windows.Forms.GroupBox()
        Me.Button503 = New System.Windows.Forms.Button()
        Me.Button502 = New System.Windows.Forms.Button()
        Me.Button501 = New System.Windows.Forms.Button()
        Me.Button500 = New System.Windows.Forms.Button()
        Me.Button499 = New System.Windows.Forms.Button()
        Me.smw_castle = New System.Windows.Forms.GroupBox()
        Me.Button533 = New System.Windows.Forms.Button()
        Me.Button532 = New System.Windows.Forms.Button()
        Me.Button531 = New System.Windows.Forms.Button()
        Me.Button530 = New System.Windows.Forms.Button()
        Me.Button529 = New System.Windows.Forms.Button()
        Me.Button528 = New System.Windows.Forms.Button()
        Me.Button527 = New System.Windows.Forms.Button()
        Me.Button526 = New System.Windows.Forms.Button()
        Me.Button525 = New System.Windows.Forms.Button()
        Me.Button524 = New System.Windows.Forms.Button()
        Me.Button523 = New System.Windows.Forms.Button()
        Me.Button522 = New System.Windows.Forms.Button()
        Me.Button521 = New System.Windows.Forms.Button()
        Me.Button520 = New System.Windows.Forms.Button()
        Me.Button519 = New System.Windows.Forms.Button()
        Me.Button518 = New System.Windows.Forms.Button()
        Me.Button517 = New System.Windows.Forms.Button()
        Me.Button516 = New System.Windows.Forms.Button()
        Me.Button515 = New System.Windows.Forms.Button()
        Me.Button514 = New System.Windows.Forms.Button()
        Me.Button513 = New System.Windows.Forms.Button()
        Me.Button512 = New System.Windows.Forms.Button()
        Me.Button511 = New System.Windows.Forms.Button()
        Me.Button510 = New System.Windows.Forms.Button()
        Me.Button509 = New System.Windows.Forms.Button()
        Me.Button508 = New System.Windows.Forms.Button()
        Me.Button507 = New System.Windows.Forms.Button()
        Me.Button506 = New System.Windows.Forms.Button()
        Me.Button505 = New System.Windows.Forms.Button()
        Me.Button504 = New System.Windows.Forms.Button()
        Me.smw_lava = New System.Windows.Forms.GroupBox()
        Me.Button564 = New System.Windows.Forms.Button()
        Me.Button563 = New System.Windows.Forms.Button()
        Me.Button562 = New System.Windows.Forms.Button()
        Me.Button561 = New System.Windows.Forms.Button()
        Me.Button560 = New System.Windows.Forms.Button()
        Me.Button559 = New System.Windows.Forms.Button()
        Me.Button558 = New System.Windows.Forms.Button()
        Me.Button557 = New System.Windows.Forms.Button()
        Me.Button556 = New System.Windows.Forms.Button()
        Me.Button555 = New System.Windows.Forms.Button()
        Me.Button554 = New System.Windows.Forms.Button()
        Me.Button553 = New System.Windows.Forms.Button()
        Me.Button552 = New System.Windows.Forms.Button()
        Me.Button551 = New System.Windows.Forms.Button()
        Me.Button550 = New System.Windows.Forms.Button()
        Me.Button549 = New System.Windows.Forms.Button()
        Me.Button548 = New System.Windows.Forms.Button()
        Me.Button547 = New System.Windows.Forms.Button()
        Me.Button546 = New System.Windows.Forms.Button()
        Me.Button545 = New System.Windows.Forms.Button()
        Me.Button544 = New System.Windows.Forms.Button()
        Me.Button543 = New System.Windows.Forms.Button()
        Me.Button542 = New System.Windows.Forms.Button()
        Me.Button541 = New System.Windows.Forms.Button()
        Me.Button540 = New System.Windows.Forms.Button()
        Me.Button539 = New System.Windows.Forms.Button()
        Me.Button538 = New System.Windows.Forms.Button()
        Me.Button537 = New System.Windows.Forms.Button()
        Me.Button536 = New System.Windows.Forms.Button()
        Me.Button535 = New System.Windows.Forms.Button()
        Me.Button534 = New System.Windows.Forms.Button()
        Me.smw_switch = New System.Windows.Forms.GroupBox()
        Me.Button576 = New System.Windows.Forms.Button()
        Me.Button575 = New System.Windows.Forms.Button()
        Me.Button574 = New System.Windows.Forms.Button()
        Me.Button573 = New System.Windows.Forms.Button()
        Me.Button572 = New System.Windows.Forms.Button()
        Me.Button571 = New System.Windows.Forms.Button()
        Me.Button570 = New System.Windows.Forms.Button()
        Me.Button569 = New System.Windows.Forms.Button()
        Me.Button568 = New System.Windows.Forms.Button()
        Me.Button567 = New System.Windows.Forms.Button()
        Me.Button566 = New System.Windows.Forms.Button()
        Me.Button565 = New System.Windows.Forms.Button()
        Me.smw_bonus = New System.Windows.Forms.GroupBox()
        Me.Button589 = New System.Windows.Forms.Button()
        Me.Button588 = New System.Windows.Forms.Button()
        Me.Button587 = New System.Windows.Forms.Button()
        Me.Button586 = New System.Windows.Forms.Button()
        Me.Button585 = New System.Windows.Forms.Button()
        Me.Button584 = New System.Windows.Forms.Button()
        Me.Button583 = New System.Windows.Forms.Button()
        Me.Button582 = New System.Windows.Forms.Button()
        Me.Button581 = New System.Windows.Forms.Button()
        Me.Button580 = New System.Windows.Forms.Button()
        Me.Button579 = New System.Windows.Forms.Button()
        Me.Button578 = New System.Windows.Forms.Button()
        Me.Button577 = New System.Windows.Forms.Button()
        Me.smw_sizable = New System.Windows.Forms.GroupBox()
        Me.Button604 = New System.Windows.Forms.Button()
        Me.Button603 = New System.Windows.Forms.Button()
        Me.Button602 = New System.Windows.Forms.Button()
        Me.Button601 = New System.Windows.Forms.Button()
        Me.Button600 = New System.Windows.Forms.Button()
        Me.Button599 = New System.Windows.Forms.Button()
        Me.Button598 = New System.Windows.Forms.Button()
        Me.Button597 = New System.Windows.Forms.Button()
        Me.Button596 = New System.Windows.Forms.Button()
        Me.Button595 = New System.Windows.Forms.Button()
        Me.Button594 = New System.Windows.Forms.Button()
        Me.Button593 = New System.Windows.Forms.Button()
        Me.Button592 = New System.Windows.Forms.Button()
        Me.Button591 = New System.Windows.Forms.Button()
        Me.Button590 = New System.Windows.Forms.Button()
        Me.smw_misc = New System.Windows.Forms.GroupBox()
        Me.Button611 = New System.Windows.Forms.Button()
        Me.Button610 = New System.Windows.Forms.Button()
        Me.Button609 = New System.Windows.Forms.Button()
        Me.Button608 = New System.Windows.Forms.Button()
        Me.Button607 = New System.Windows.Forms.Button()
        Me.Button606 = New System.Windows.Forms.Button()
        Me.Button605 = New System.Windows.Forms.Button()
        Me.smw_special = New System.Windows.Forms.GroupBox()
        Me.Button619 = New System.Windows.Forms.Button()
        Me.Button618 = New System.Windows.Forms.Button()
        Me.Button617 = New System.Windows.Forms.Button()
        Me.Button616 = New System.Windows.Forms.Button()
        Me.Button615 = New System.Windows.Forms.Button()
        Me.Button614 = New System.Windows.Forms.Button()
        Me.Button613 = New System.Windows.Forms.Button()
        Me.Button612 = New System.Windows.Forms.Button()
        Me.smw_hurts = New System.Windows.Forms.GroupBox()
        Me.Button626 = New System.Windows.Forms.Button()
        Me.Button625 = New System.Windows.Forms.Button()
        Me.Button624 = New System.Windows.Forms.Button()
        Me.Button623 = New System.Windows.Forms.Button()
        Me.Button622 = New System.Windows.Forms.Button()
        Me.Button621 = New System.Windows.Forms.Button()
        Me.Button620 = New System.Windows.Forms.Button()
        Me.misc_tileset = New System.Windows.Forms.GroupBox()
        Me.misc_zelda = New System.Windows.Forms.GroupBox()
        Me.Button632 = New System.Windows.Forms.Button()
        Me.Button631 = New System.Windows.Forms.Button()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Button630 = New System.Windows.Forms.Button()
        Me.Button629 = New System.Windows.Forms.Button()
        Me.Button628 = New System.Windows.Forms.Button()
        Me.Button627 = New System.Windows.Forms.Button()
        Me.misc_metroidA = New System.Windows.Forms.GroupBox()
        Me.Button665 = New System.Windows.Forms.Button()
        Me.Button664 = New System.Windows.Forms.Button()
        Me.Button663 = New System.Windows.Forms.Button()
        Me.Button662 = New System.Windows.Forms.Button()
        Me.Button661 = New System.Windows.Forms.Button()
        Me.Button660 = New System.Windows.Forms.Button()
        Me.Button659 = New System.Windows.Forms.Button()
        Me.Button658 = New System.Windows.Forms.Button()
        Me.Button657 = New System.Windows.Forms.Button()
        Me.Button656 = New System.Windows.Forms.Button()
        Me.Button655 = New System.Windows.Forms.Button()
        Me.Button654 = New System.Windows.Forms.Button()
        Me.Button653 = New System.Windows.Forms.Button()
        Me.Button652 = New System.Windows.Forms.Button()
        Me.Button651 = New System.Windows.Forms.Button()
        Me.Button650 = New System.Windows.Forms.Button()
        Me.Button649 = New System.Windows.Forms.Button()
        Me.Button648 = New System.Windows.Forms.Button()
        Me.Button647 = New System.Windows.Forms.Button()
        Me.Button646 = New System.Windows.Forms.Button()
        Me.Button645 = New System.Windows.Forms.Button()
        Me.Button644 = New System.Windows.Forms.Button()
        Me.Button643 = New System.Windows.Forms.Button()
        Me.Button642 = New System.Windows.Forms.Button()
        Me.Button641 = New System.Windows.Forms.Button()
        Me.Button640 = New System.Windows.Forms.Button()
        Me.Button639 = New System.Windows.Forms.Button()
        Me.Button638 = New System.Windows.Forms.Button()
        Me.Button637 = New System.Windows.Forms.Button()
        Me.Button636 = New System.Windows.Forms.Button()
        Me.Button635 = New System.Windows.Forms.Button()
        Me.Button634 = New System.Windows.Forms.Button()
        Me.Button633 = New System.Windows.Forms.Button()
        Me.misc_metroidB = New System.Windows.Forms.GroupBox()
        Me.Button688 = New System.Windows.Forms.Button()
        Me.Button687 = New System.Windows.Forms.Button()
        Me.Button686 = New System.Windows.Forms.Button()
        Me.Button685 = New System.Windows.Forms.Button()
        Me.Button684 = New System.Windows.Forms.Button()
        Me.Button683 = New System.Windows.Forms.Button()
        Me.Button682 = New System.Windows.Forms.Button()
        Me.Button681 = New System.Windows.Forms.Button()
        Me.Button680 = New System.Windows.Forms.Button()
        Me.Button679 = New System.Windows.Forms.Button()
        Me.Button678 = New System.Windows.Forms.Button()
        Me.Button677 = New System.Windows.Forms.Button()
        Me.Button676 = New System.Windows.Forms.Button()
        Me.Button675 = New System.Windows.Forms.Button()
        Me.Button674 = New System.Windows.Forms.Button()
        Me.Button673 = New System.Windows.Forms.Button()
        Me.Button672 = New System.Windows.Forms.Button()
        Me.Button671 = New System.Windows.Forms.Button()
        Me.Button670 = New System.Windows.Forms.Button()
        Me.Button669 = New System.Windows.Forms.Button()
        Me.Button668 = New System.Windows.Forms.Button()
        Me.Button667 = New System.Windows.Forms.Button()
        Me.Button666 = New System.Windows.Forms.Button()
        Me.misc_players = New System.Windows.Forms.GroupBox()
        Me.Button698 = New System.Windows.Forms.Button()
        Me.Button697 = New System.Windows.Forms.Button()
        Me.Button696 = New System.Windows.Forms.Button()
        Me.Button695 = New System.Windows.Forms.Button()
        Me.Button694 = New System.Windows.Forms.Button()
        Me.Button693 = New System.Windows.Forms.Button()
        Me.Button692 = New System.Windows.Forms.Button()
        Me.Button691 = New System.Windows.Forms.Button()
        Me.Button690 = New System.Windows.Forms.Button()
        Me.Button689 = New System.Windows.Forms.Button()
        Me.Button699 = New System.Windows.Forms.Button()
        Me.Button700 = New System.Windows.Forms.Button()
        Me.Button701 = New System.Windows.Forms.Button()
        Me.smb_sizable.SuspendLayout()
        Me.smb_special.SuspendLayout()
        Me.smb_misc.SuspendLayout()
        Me.smb_pipes.SuspendLayout()
        Me.smb_dungeon.SuspendLayout()
        Me.smb_clouds.SuspendLayout()
        Me.smw_tileset.SuspendLayout()
        Me.smw_grass.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.smw_cave.SuspendLayout()
        Me.smw_woods.SuspendLayout()
        Me.smw_pipes.SuspendLayout()
        Me.smw_ghost.SuspendLayout()
        Me.smw_castle.SuspendLayout()
        Me.smw_lava.SuspendLayout()
        Me.smw_switch.SuspendLayout()
        Me.smw_bonus.SuspendLayout()
        Me.smw_sizable.SuspendLayout()
        Me.smw_misc.SuspendLayout()
        Me.smw_special.SuspendLayout()
        Me.smw_hurts.SuspendLayout()
        Me.misc_tileset.SuspendLayout()
        Me.misc_zelda.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.misc_metroidA.SuspendLayout()
        Me.misc_metroidB.SuspendLayout()
        Me.misc_players.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button348
        '
        Me.Button348.Location = New System.Drawing.Point(192, 12)
        Me.Button348.Name = "Button348"
        Me.Button348.Size = New System.Drawing.Size(36, 36)
        '
        'Button347
        '
        Me.Button347.Location = New System.Drawing.Point(156, 12)
        Me.Button347.Name = "Button347"
        Me.Button347.Size = New System.Drawing.Size(36, 36)
        '
        'Button346
        '
        Me.Button346.Location = New System.Drawing.Point(120, 12)
        Me.Button346.Name = "Button346"
        Me.Button346.Size = New System.Drawing.Size(36, 36)
        '
        'Button345
        '
        Me.Button345.Location = New System.Drawing.Point(84, 12)
        Me.Button345.Name = "Button345"
        Me.Button345.Size = New System.Drawing.Size(36, 36)
        '
        'Button344
        '
        Me.Button344.Location = New System.Drawing.Point(48, 12)
        Me.Button344.Name = "Button344"
        Me.Button344.Size = New System.Drawing.Size(36, 36)
        '
        'Button343
        '
        Me.Button343.Location = New System.Drawing.Point(12, 12)
        Me.Button343.Name = "Button343"
        Me.Button343.Size = New System.Drawing.Size(36, 36)
        '
        'smb_sizable
        '
        Me.smb_sizable.Controls.Add(Me.Button357)
        Me.smb_sizable.Location = New System.Drawing.Point(12, 54)
        Me.smb_sizable.Name = "smb_sizable"
        Me.smb_sizable.Size = New System.Drawing.Size(48, 61)
        '
        'Button357
        '
        Me.Button357.Location = New System.Drawing.Point(6, 19)
        Me.Button357.Name = "Button357"
        Me.Button357.Size = New System.Drawing.Size(36, 36)
        '
        'smb_special
        '
        Me.smb_special.Controls.Add(Me.Button358)
        Me.smb_special.Controls.Add(Me.Button359)
        Me.smb_special.Controls.Add(Me.Button360)
        Me.smb_special.Controls.Add(Me.Button361)
        Me.smb_special.Location = New System.Drawing.Point(66, 54)
        Me.smb_special.Name = "smb_special"
        Me.smb_special.Size = New System.Drawing.Size(156, 61)
        '
        'Button361
        '
        Me.Button361.Location = New System.Drawing.Point(114, 19)
        Me.Button361.Name = "Button361"
        Me.Button361.Size = New System.Drawing.Size(36, 36)
        '
        'Button360
        '
        Me.Button360.Location = New System.Drawing.Point(78, 19)
        Me.Button360.Name = "Button360"
        Me.Button360.Size = New System.Drawing.Size(36, 36)
        '
        'Button359
        '
        Me.Button359.Location = New System.Drawing.Point(42, 19)
        Me.Button359.Name = "Button359"
        Me.Button359.Size = New System.Drawing.Size(36, 36)
        '
        'Button358
        '
        Me.Button358.Location = New System.Drawing.Point(6, 19)
        Me.Button358.Name = "Button358"
        Me.Button358.Size = New System.Drawing.Size(36, 36)
        '
        'smb_misc
        '
        Me.smb_misc.Controls.Add(Me.Button362)
        Me.smb_misc.Controls.Add(Me.Button363)
        Me.smb_misc.Controls.Add(Me.Button364)
        Me.smb_misc.Controls.Add(Me.Button365)
        Me.smb_misc.Controls.Add(Me.Button366)
        Me.smb_misc.Controls.Add(Me.Button367)
        Me.smb_misc.Controls.Add(Me.Button368)
        Me.smb_misc.Controls.Add(Me.Button369)
        Me.smb_misc.Location = New System.Drawing.Point(228, 54)
        Me.smb_misc.Name = "smb_misc"
        Me.smb_misc.Size = New System.Drawing.Size(300, 61)
        '
        'Button369
        '
        Me.Button369.Location = New System.Drawing.Point(258, 19)
        Me.Button369.Name = "Button369"
        Me.Button369.Size = New System.Drawing.Size(36, 36)
        '
        'Button368
        '
        Me.Button368.Location = New System.Drawing.Point(222, 19)
        Me.Button368.Name = "Button368"
        Me.Button368.Size = New System.Drawing.Size(36, 36)
        '
        'Button367
        '
        Me.Button367.Location = New System.Drawing.Point(186, 19)
        Me.Button367.Name = "Button367"
        Me.Button367.Size = New System.Drawing.Size(36, 36)
        '
        'Button366
        '
        Me.Button366.Location = New System.Drawing.Point(150, 19)
        Me.Button366.Name = "Button366"
        Me.Button366.Size = New System.Drawing.Size(36, 36)
        '
        'Button365
        '
        Me.Button365.Location = New System.Drawing.Point(114, 19)
        Me.Button365.Name = "Button365"
        Me.Button365.Size = New System.Drawing.Size(36, 36)
        '
        'Button364
        '
        Me.Button364.Location = New System.Drawing.Point(78, 19)
        Me.Button364.Name = "Button364"
        Me.Button364.Size = New System.Drawing.Size(36, 36)
        '
        'Button363
        '
        Me.Button363.Location = New System.Drawing.Point(42, 19)
        Me.Button363.Name = "Button363"
        Me.Button363.Size = New System.Drawing.Size(36, 36)
        '
        'Button362
        '
        Me.Button362.Location = New System.Drawing.Point(6, 19)
        Me.Button362.Name = "Button362"
        Me.Button362.Size = New System.Drawing.Size(36, 36)
        '
        'smb_pipes
        '
        Me.smb_pipes.Controls.Add(Me.Button370)
        Me.smb_pipes.Controls.Add(Me.Button371)
        Me.smb_pipes.Controls.Add(Me.Button372)
        Me.smb_pipes.Controls.Add(Me.Button373)
        Me.smb_pipes.Controls.Add(Me.Button374)
        Me.smb_pipes.Controls.Add(Me.Button375)
        Me.smb_pipes.Controls.Add(Me.Button376)
        Me.smb_pipes.Location = New System.Drawing.Point(534, 54)
        Me.smb_pipes.Name = "smb_pipes"
        Me.smb_pipes.Size = New System.Drawing.Size(264, 61)
        '
        'Button376
        '
        Me.Button376.Location = New System.Drawing.Point(222, 19)
        Me.Button376.Name = "Button376"
        Me.Button376.Size = New System.Drawing.Size(36, 36)
        '
        'Button375
        '
        Me.Button375.Location = New System.Drawing.Point(186, 19)
        Me.Button375.Name = "Button375"
        Me.Button375.Size = New System.Drawing.Size(36, 36)
        '
        'Button374
        '
        Me.Button374.Location = New System.Drawing.Point(150, 19)
        Me.Button374.Name = "Button374"
        Me.Button374.Size = New System.Drawing.Size(36, 36)
        '
        'Button373
        '
        Me.Button373.Location = New System.Drawing.Point(114, 19)
        Me.Button373.Name = "Button373"
        Me.Button373.Size = New System.Drawing.Size(36, 36)
        '
        'Button372
        '
        Me.Button372.Location = New System.Drawing.Point(78, 19)
        Me.Button372.Name = "Button372"
        Me.Button372.Size = New System.Drawing.Size(36, 36)
        '
        'Button371
        '
        Me.Button371.Location = New System.Drawing.Point(42, 19)
        Me.Button371.Name = "Button371"
        Me.Button371.Size = New System.Drawing.Size(36, 36)
        '
        'Button370
        '
        Me.Button370.Location = New System.Drawing.Point(6, 19)
        Me.Button370.Name = "Button370"
        Me.Button370.Size = New System.Drawing.Size(36, 36)
        '
        'smb_dungeon
        '
        Me.smb_dungeon.Controls.Add(Me.Button377)
        Me.smb_dungeon.Controls.Add(Me.Button378)
        Me.smb_dungeon.Controls.Add(Me.Button379)
        Me.smb_dungeon.Controls.Add(Me.Button380)
        Me.smb_dungeon.Controls.Add(Me.Button381)
        Me.smb_dungeon.Controls.Add(Me.Button382)
        Me.smb_dungeon.Controls.Add(Me.Button383)
        Me.smb_dungeon.Controls.Add(Me.Button384)
        Me.smb_dungeon.Controls.Add(Me.Button385)
        Me.smb_dungeon.Controls.Add(Me.Button386)
        Me.smb_dungeon.Controls.Add(Me.Button387)
        Me.smb_dungeon.Controls.Add(Me.Button388)
        Me.smb_dungeon.Controls.Add(Me.Button389)
        Me.smb_dungeon.Controls.Add(Me.Button390)
        Me.smb_dungeon.Controls.Add(Me.Button391)
        Me.smb_dungeon.Controls.Add(Me.Button392)
        Me.smb_dungeon.Controls.Add(Me.Button393)
        Me.smb_dungeon.Controls.Add(Me.Button394)
        Me.smb_dungeon.Controls.Add(Me.Button395)
        Me.smb_dungeon.Location = New System.Drawing.Point(12, 121)
        Me.smb_dungeon.Name = "smb_dungeon"
        Me.smb_dungeon.Size = New System.Drawing.Size(300, 133)
        '
        'Button383
        '
        Me.Button383.Location = New System.Drawing.Point(222, 19)
        Me.Button383.Name = "Button383"
        Me.Button383.Size = New System.Drawing.Size(36, 36)
        '
        'Button382
        '
        Me.Button382.Location = New System.Drawing.Point(186, 19)
        Me.Button382.Name = "Button382"
        Me.Button382.Size = New System.Drawing.Size(36, 36)
        '
        'Button381
        '
        Me.Button381.Location = New System.Drawing.Point(150, 19)
        Me.Button381.Name = "Button381"
        Me.Button381.Size = New System.Drawing.Size(36, 36)
        '
        'Button380
        '
        Me.Button380.Location = New System.Drawing.Point(114, 19)
        Me.Button380.Name = "Button380"
        Me.Button380.Size = New System.Drawing.Size(36, 36)
        '
        'Button379
        '
        Me.Button379.Location = New System.Drawing.Point(78, 19)
        Me.Button379.Name = "Button379"
        Me.Button379.Size = New System.Drawing.Size(36, 36)
        '
        'Button378
        '
        Me.Button378.Location = New System.Drawing.Point(42, 19)
        Me.Button378.Name = "Button378"
        Me.Button378.Size = New System.Drawing.Size(36, 36)
        '
        'Button377
        '
        Me.Button377.Location = New System.Drawing.Point(6, 19)
        Me.Button377.Name = "Button377"
        Me.Button377.Size = New System.Drawing.Size(36, 36)
        '
        'Button395
        '
        Me.Button395.Location = New System.Drawing.Point(78, 91)
        Me.Button395.Name = "Button395"
        Me.Button395.Size = New System.Drawing.Size(36, 36)
        '
        'Button394
        '
        Me.Button394.Location = New System.Drawing.Point(42, 91)
        Me.Button394.Name = "Button394"
        Me.Button394.Size = New System.Drawing.Size(36, 36)
        '
        'Button393
        '
        Me.Button393.Location = New System.Drawing.Point(6, 91)
        Me.Button393.Name = "Button393"
        Me.Button393.Size = New System.Drawing.Size(36, 36)
        '
        'Button392
        '
        Me.Button392.Location = New System.Drawing.Point(258, 55)
        Me.Button392.Name = "Button392"
        Me.Button392.Size = New System.Drawing.Size(36, 36)
        '
        'Button391
        '
        Me.Button391.Location = New System.Drawing.Point(222, 55)
        Me.Button391.Name = "Button391"
        Me.Button391.Size = New System.Drawing.Size(36, 36)
        '
        'Button390
        '
        Me.Button390.Location = New System.Drawing.Point(186, 55)
        Me.Button390.Name = "Button390"
        Me.Button390.Size = New System.Drawing.Size(36, 36)
        '
        'Button389
        '
        Me.Button389.Location = New System.Drawing.Point(150, 55)
        Me.Button389.Name = "Button389"
        Me.Button389.Size = New System.Drawing.Size(36, 36)
        '
        'Button388
        '
        Me.Button388.Location = New System.Drawing.Point(114, 55)
        Me.Button388.Name = "Button388"
        Me.Button388.Size = New System.Drawing.Size(36, 36)
        '
        'Button387
        '
        Me.Button387.Location = New System.Drawing.Point(78, 55)
        Me.Button387.Name = "Button387"
        Me.Button387.Size = New System.Drawing.Size(36, 36)
        '
        'Button386
        '
        Me.Button386.Location = New System.Drawing.Point(42, 55)
        Me.Button386.Name = "Button386"
        Me.Button386.Size = New System.Drawing.Size(36, 36)
        '
        'Button385
        '
        Me.Button385.Location = New System.Drawing.Point(6, 55)
        Me.Button385.Name = "Button385"
        Me.Button385.Size = New System.Drawing.Size(36, 36)
        '
        'Button384
        '
        Me.Button384.Location = New System.Drawing.Point(258, 19)
        Me.Button384.Name = "Button384"
        Me.Button384.Size = New System.Drawing.Size(36, 36)
        '
        'smb_clouds
        '
        Me.smb_clouds.Controls.Add(Me.Button396)
        Me.smb_clouds.Controls.Add(Me.Button397)
        Me.smb_clouds.Controls.Add(Me.Button398)
        Me.smb_clouds.Controls.Add(Me.Button399)
        Me.smb_clouds.Controls.Add(Me.Button400)
        Me.smb_clouds.Controls.Add(Me.Button401)
        Me.smb_clouds.Controls.Add(Me.Button402)
        Me.smb_clouds.Controls.Add(Me.Button403)
        Me.smb_clouds.Location = New System.Drawing.Point(318, 121)
        Me.smb_clouds.Name = "smb_clouds"
        Me.smb_clouds.Size = New System.Drawing.Size(300, 61)
        '
        'Button403
        '
        Me.Button403.Location = New System.Drawing.Point(258, 19)
        Me.Button403.Name = "Button403"
        Me.Button403.Size = New System.Drawing.Size(36, 36)
        '
        'Button402
        '
        Me.Button402.Location = New System.Drawing.Point(222, 19)
        Me.Button402.Name = "Button402"
        Me.Button402.Size = New System.Drawing.Size(36, 36)
        '
        'Button401
        '
        Me.Button401.Location = New System.Drawing.Point(186, 19)
        Me.Button401.Name = "Button401"
        Me.Button401.Size = New System.Drawing.Size(36, 36)
        '
        'Button400
        '
        Me.Button400.Location = New System.Drawing.Point(150, 19)
        Me.Button400.Name = "Button400"
        Me.Button400.Size = New System.Drawing.Size(36, 36)
        '
        'Button399
        '
        Me.Button399.Location = New System.Drawing.Point(114, 19)
        Me.Button399.Name = "Button399"
        Me.Button399.Size = New System.Drawing.Size(36, 36)
        '
        'Button398
        '
        Me.Button398.Location = New System.Drawing.Point(78, 19)
        Me.Button398.Name = "Button398"
        Me.Button398.Size = New System.Drawing.Size(36, 36)
        '
        'Button397
        '
        Me.Button397.Location = New System.Drawing.Point(42, 19)
        Me.Button397.Name = "Button397"
        Me.Button397.Size = New System.Drawing.Size(36, 36)
        '
        'Button396
        '
        Me.Button396.Location = New System.Drawing.Point(6, 19)
        Me.Button396.Name = "Button396"
        Me.Button396.Size = New System.Drawing.Size(36, 36)
        '
        'smw_tileset
        '
        Me.smw_tileset.Controls.Add(Me.smw_grass)
        Me.smw_tileset.Controls.Add(Me.GroupBox8)
        Me.smw_tileset.Controls.Add(Me.smw_cave)
        Me.smw_tileset.Controls.Add(Me.smw_woods)
        Me.smw_tileset.Controls.Add(Me.smw_pipes)
        Me.smw_tileset.Controls.Add(Me.smw_ghost)
        Me.smw_tileset.Controls.Add(Me.smw_castle)
        Me.smw_tileset.Controls.Add(Me.smw_lava)
        Me.smw_tileset.Controls.Add(Me.smw_switch)
        Me.smw_tileset.Controls.Add(Me.smw_bonus)
        Me.smw_tileset.Controls.Add(Me.smw_sizable)
        Me.smw_tileset.Controls.Add(Me.smw_misc)
        Me.smw_tileset.Controls.Add(Me.smw_special)
        Me.smw_tileset.Controls.Add(Me.smw_hurts)
        Me.smw_tileset.Location = New System.Drawing.Point(12, 260)
        Me.smw_tileset.Name = "smw_tileset"
        Me.smw_tileset.Size = New System.Drawing.Size(888, 817)
        '
        'smw_grass
        '
        Me.smw_grass.Controls.Add(Me.Button417)
        Me.smw_grass.Controls.Add(Me.Button418)
        Me.smw_grass.Controls.Add(Me.Button419)
        Me.smw_grass.Controls.Add(Me.Button420)
        Me.smw_grass.Controls.Add(Me.Button421)
        Me.smw_grass.Controls.Add(Me.Button422)
        Me.smw_grass.Controls.Add(Me.Button423)
        Me.smw_grass.Controls.Add(Me.Button424)
        Me.smw_grass.Controls.Add(Me.Button425)
        Me.smw_grass.Controls.Add(Me.Button426)
        Me.smw_grass.Controls.Add(Me.Button427)
        Me.smw_grass.Controls.Add(Me.Button428)
        Me.smw_grass.Controls.Add(Me.Button429)
        Me.smw_grass.Controls.Add(Me.Button430)
        Me.smw_grass.Controls.Add(Me.Button431)
        Me.smw_grass.Controls.Add(Me.Button432)
        Me.smw_grass.Controls.Add(Me.Button433)
        Me.smw_grass.Controls.Add(Me.Button434)
        Me.smw_grass.Controls.Add(Me.Button435)
        Me.smw_grass.Controls.Add(Me.Button436)
        Me.smw_grass.Controls.Add(Me.Button437)
        Me.smw_grass.Controls.Add(Me.Button438)
        Me.smw_grass.Controls.Add(Me.Button439)
        Me.smw_grass.Controls.Add(Me.Button440)
        Me.smw_grass.Controls.Add(Me.Button441)
        Me.smw_grass.Controls.Add(Me.Button442)
        Me.smw_grass.Controls.Add(Me.Button443)
        Me.smw_grass.Location = New System.Drawing.Point(6, 19)
        Me.smw_grass.Name = "smw_grass"
        Me.smw_grass.Size = New System.Drawing.Size(300, 169)
        '
        'Button443
        '
        Me.Button443.Location = New System.Drawing.Point(78, 127)
        Me.Button443.Name = "Button443"
        Me.Button443.Size = New System.Drawing.Size(36, 36)
        '
        'Button442
        '
        Me.Button442.Location = New System.Drawing.Point(42, 127)
        Me.Button442.Name = "Button442"
        Me.Button442.Size = New System.Drawing.Size(36, 36)
        '
        'Button441
        '
        Me.Button441.Location = New System.Drawing.Point(6, 127)
        Me.Button441.Name = "Button441"
        Me.Button441.Size = New System.Drawing.Size(36, 36)
        '
        'Button440
        '
        Me.Button440.Location = New System.Drawing.Point(258, 91)
        Me.Button440.Name = "Button440"
        Me.Button440.Size = New System.Drawing.Size(36, 36)
        '
        'Button439
        '
        Me.Button439.Location = New System.Drawing.Point(222, 91)
        Me.Button439.Name = "Button439"
        Me.Button439.Size = New System.Drawing.Size(36, 36)
        '
        'Button438
        '
        Me.Button438.Location = New System.Drawing.Point(186, 91)
        Me.Button438.Name = "Button438"
        Me.Button438.Size = New System.Drawing.Size(36, 36)
        '
        'Button437
        '
        Me.Button437.Location = New System.Drawing.Point(150, 91)
        Me.Button437.Name = "Button437"
        Me.Button437.Size = New System.Drawing.Size(36, 36)
        '
        'Button436
        '
        Me.Button436.Location = New System.Drawing.Point(114, 91)
        Me.Button436.Name = "Button436"
        Me.Button436.Size = New System.Drawing.Size(36, 36)
        '
        'Button435
        '
        Me.Button435.Location = New System.Drawing.Point(78, 91)
        Me.Button435.Name = "Button435"
        Me.Button435.Size = New System.Drawing.Size(36, 36)
        '
        'Button434
        '
        Me.Button434.Location = New System.Drawing.Point(42, 91)
        Me.Button434.Name = "Button434"
        Me.Button434.Size = New System.Drawing.Size(36, 36)
        '
        'Button433
        '
        Me.Button433.Location = New System.Drawing.Point(6, 91)
        Me.Button433.Name = "Button433"
        Me.Button433.Size = New System.Drawing.Size(36, 36)
        '
        'Button432
        '
        Me.Button432.Location = New System.Drawing.Point(258, 55)
        Me.Button432.Name = "Button432"
        Me.Button432.Size = New System.Drawing.Size(36, 36)
        '
        'Button431
        '
        Me.Button431.Location = New System.Drawing.Point(222, 55)
        Me.Button431.Name = "Button431"
        Me.Button431.Size = New System.Drawing.Size(36, 36)
        '
        'Button430
        '
        Me.Button430.Location = New System.Drawing.Point(186, 55)
        Me.Button430.Name = "Button430"
        Me.Button430.Size = New System.Drawing.Size(36, 36)
        '
        'Button429
        '
        Me.Button429.Location = New System.Drawing.Point(150, 55)
        Me.Button429.Name = "Button429"
        Me.Button429.Size = New System.Drawing.Size(36, 36)
        '
        'Button428
        '
        Me.Button428.Location = New System.Drawing.Point(114, 55)
        Me.Button428.Name = "Button428"
        Me.Button428.Size = New System.Drawing.Size(36, 36)
        '
        'Button427
        '
        Me.Button427.Location = New System.Drawing.Point(78, 55)
        Me.Button427.Name = "Button427"
        Me.Button427.Size = New System.Drawing.Size(36, 36)
        '
        'Button426
        '
        Me.Button426.Location = New System.Drawing.Point(42, 55)
        Me.Button426.Name = "Button426"
        Me.Button426.Size = New System.Drawing.Size(36, 36)
        '
        'Button425
        '
        Me.Button425.Location = New System.Drawing.Point(6, 55)
        Me.Button425.Name = "Button425"
        Me.Button425.Size = New System.Drawing.Size(36, 36)
        '
        'Button424
        '
        Me.Button424.Location = New System.Drawing.Point(258, 19)
        Me.Button424.Name = "Button424"
        Me.Button424.Size = New System.Drawing.Size(36, 36)
        '
        'Button423
        '
        Me.Button423.Location = New System.Drawing.Point(222, 19)
        Me.Button423.Name = "Button423"
        Me.Button423.Size = New System.Drawing.Size(36, 36)
        '
        'Button422
        '
        Me.Button422.Location = New System.Drawing.Point(186, 19)
        Me.Button422.Name = "Button422"
        Me.Button422.Size = New System.Drawing.Size(36, 36)
        '
        'Button421
        '
        Me.Button421.Location = New System.Drawing.Point(150, 19)
        Me.Button421.Name = "Button421"
        Me.Button421.Size = New System.Drawing.Size(36, 36)
        '
        'Button420
        '
        Me.Button420.Location = New System.Drawing.Point(114, 19)
        Me.Button420.Name = "Button420"
        Me.Button420.Size = New System.Drawing.Size(36, 36)
        '
        'Button419
        '
        Me.Button419.Location = New System.Drawing.Point(78, 19)
        Me.Button419.Name = "Button419"
        Me.Button419.Size = New System.Drawing.Size(36, 36)
        '
        'Button418
        '
        Me.Button418.Location = New System.Drawing.Point(42, 19)
        Me.Button418.Name = "Button418"
        Me.Button418.Size = New System.Drawing.Size(36, 36)
        '
        'Button417
        '
        Me.Button417.Location = New System.Drawing.Point(6, 19)
        Me.Button417.Name = "Button417"
        Me.Button417.Size = New System.Drawing.Size(36, 36)
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Button404)
        Me.GroupBox8.Controls.Add(Me.Button405)
        Me.GroupBox8.Controls.Add(Me.Button406)
        Me.GroupBox8.Controls.Add(Me.Button407)
        Me.GroupBox8.Controls.Add(Me.Button408)
        Me.GroupBox8.Controls.Add(Me.Button409)
        Me.GroupBox8.Controls.Add(Me.Button410)
        Me.GroupBox8.Controls.Add(Me.Button411)
        Me.GroupBox8.Controls.Add(Me.Button412)
        Me.GroupBox8.Controls.Add(Me.Button413)
        Me.GroupBox8.Controls.Add(Me.Button414)
        Me.GroupBox8.Controls.Add(Me.Button415)
        Me.GroupBox8.Controls.Add(Me.Button416)
        Me.GroupBox8.Location = New System.Drawing.Point(312, 19)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(300, 97)
        '
        'Button416
        '
        Me.Button416.Location = New System.Drawing.Point(150, 55)
        Me.Button416.Name = "Button416"
        Me.Button416.Size = New System.Drawing.Size(36, 36)
        '
        'Button415
        '
        Me.Button415.Location = New System.Drawing.Point(114, 55)
        Me.Button415.Name = "Button415"
        Me.Button415.Size = New System.Drawing.Size(36, 36)
        '
        'Button414
        '
        Me.Button414.Location = New System.Drawing.Point(78, 55)
        Me.Button414.Name = "Button414"
        Me.Button414.Size = New System.Drawing.Size(36, 36)
        '
        'Button413
        '
        Me.Button413.Location = New System.Drawing.Point(42, 55)
        Me.Button413.Name = "Button413"
        Me.Button413.Size = New System.Drawing.Size(36, 36)
        '
        'Button412
        '
        Me.Button412.Location = New System.Drawing.Point(6, 55)
        Me.Button412.Name = "Button412"
        Me.Button412.Size = New System.Drawing.Size(36, 36)
        '
        'Button411
        '
        Me.Button411.Location = New System.Drawing.Point(258, 19)
        Me.Button411.Name = "Button411"
        Me.Button411.Size = New System.Drawing.Size(36, 36)
        '
        'Button410
        '
        Me.Button410.Location = New System.Drawing.Point(222, 19)
        Me.Button410.Name = "Button410"
        Me.Button410.Size = New System.Drawing.Size(36, 36)
        '
        'Button409
        '
        Me.Button409.Location = New System.Drawing.Point(186, 19)
        Me.Button409.Name = "Button409"
        Me.Button409.Size = New System.Drawing.Size(36, 36)
        '
        'Button408
        '
        Me.Button408.Location = New System.Drawing.Point(150, 19)
        Me.Button408.Name = "Button408"
        Me.Button408.Size = New System.Drawing.Size(36, 36)
        '
        'Button407
        '
        Me.Button407.Location = New System.Drawing.Point(114, 19)
        Me.Button407.Name = "Button407"
        Me.Button407.Size = New System.Drawing.Size(36, 36)
        '
        'Button406
        '
        Me.Button406.Location = New System.Drawing.Point(78, 19)
        Me.Button406.Name = "Button406"
        Me.Button406.Size = New System.Drawing.Size(36, 36)
        '
        'Button405
        '
        Me.Button405.Location = New System.Drawing.Point(42, 19)
        Me.Button405.Name = "Button405"
        Me.Button405.Size = New System.Drawing.Size(36, 36)
        '
        'Button404
        '
        Me.Button404.Location = New System.Drawing.Point(6, 19)
        Me.Button404.Name = "Button404"
        Me.Button404.Size = New System.Drawing.Size(36, 36)
        '
        'smw_cave
        '
        Me.smw_cave.Controls.Add(Me.Button444)
        Me.smw_cave.Controls.Add(Me.Button445)
        Me.smw_cave.Controls.Add(Me.Button446)
        Me.smw_cave.Controls.Add(Me.Button447)
        Me.smw_cave.Controls.Add(Me.Button448)
        Me.smw_cave.Controls.Add(Me.Button449)
        Me.smw_cave.Controls.Add(Me.Button450)
        Me.smw_cave.Controls.Add(Me.Button451)
        Me.smw_cave.Controls.Add(Me.Button452)
        Me.smw_cave.Controls.Add(Me.Button453)
        Me.smw_cave.Controls.Add(Me.Button454)
        Me.smw_cave.Controls.Add(Me.Button455)
        Me.smw_cave.Controls.Add(Me.Button456)
        Me.smw_cave.Controls.Add(Me.Button457)
        Me.smw_cave.Controls.Add(Me.Button458)
        Me.smw_cave.Controls.Add(Me.Button459)
        Me.smw_cave.Controls.Add(Me.Button460)
        Me.smw_cave.Controls.Add(Me.Button461)
        Me.smw_cave.Controls.Add(Me.Button462)
        Me.smw_cave.Controls.Add(Me.Button463)
        Me.smw_cave.Controls.Add(Me.Button464)
        Me.smw_cave.Controls.Add(Me.Button465)
        Me.smw_cave.Controls.Add(Me.Button466)
        Me.smw_cave.Controls.Add(Me.Button467)
        Me.smw_cave.Controls.Add(Me.Button468)
        Me.smw_cave.Controls.Add(Me.Button469)
        Me.smw_cave.Location = New System.Drawing.Point(6, 194)
        Me.smw_cave.Name = "smw_cave"
        Me.smw_cave.Size = New System.Drawing.Size(300, 169)
        '
        'Button455
        '
        Me.Button455.Location = New System.Drawing.Point(114, 55)
        Me.Button455.Name = "Button455"
        Me.Button455.Size = New System.Drawing.Size(36, 36)
        '
        'Button454
        '
        Me.Button454.Location = New System.Drawing.Point(78, 55)
        Me.Button454.Name = "Button454"
        Me.Button454.Size = New System.Drawing.Size(36, 36)
        '
        'Button453
        '
        Me.Button453.Location = New System.Drawing.Point(42, 55)
        Me.Button453.Name = "Button453"
        Me.Button453.Size = New System.Drawing.Size(36, 36)
        '
        'Button452
        '
        Me.Button452.Location = New System.Drawing.Point(6, 55)
        Me.Button452.Name = "Button452"
        Me.Button452.Size = New System.Drawing.Size(36, 36)
        '
        'Button451
        '
        Me.Button451.Location = New System.Drawing.Point(258, 19)
        Me.Button451.Name = "Button451"
        Me.Button451.Size = New System.Drawing.Size(36, 36)
        '
        'Button450
        '
        Me.Button450.Location = New System.Drawing.Point(222, 19)
        Me.Button450.Name = "Button450"
        Me.Button450.Size = New System.Drawing.Size(36, 36)
        '
        'Button449
        '
        Me.Button449.Location = New System.Drawing.Point(186, 19)
        Me.Button449.Name = "Button449"
        Me.Button449.Size = New System.Drawing.Size(36, 36)
        '
        'Button448
        '
        Me.Button448.Location = New System.Drawing.Point(150, 19)
        Me.Button448.Name = "Button448"
        Me.Button448.Size = New System.Drawing.Size(36, 36)
        '
        'Button447
        '
        Me.Button447.Location = New System.Drawing.Point(114, 19)
        Me.Button447.Name = "Button447"
        Me.Button447.Size = New System.Drawing.Size(36, 36)
        '
        'Button446
        '
        Me.Button446.Location = New System.Drawing.Point(78, 19)
        Me.Button446.Name = "Button446"
        Me.Button446.Size = New System.Drawing.Size(36, 36)
        '
        'Button445
        '
        Me.Button445.Location = New System.Drawing.Point(42, 19)
        Me.Button445.Name = "Button445"
        Me.Button445.Size = New System.Drawing.Size(36, 36)
        '
        'Button444
        '
        Me.Button444.Location = New System.Drawing.Point(6, 19)
        Me.Button444.Name = "Button444"
        Me.Button444.Size = New System.Drawing.Size(36, 36)
        '
        'Button468
        '
        Me.Button468.Location = New System.Drawing.Point(6, 127)
        Me.Button468.Name = "Button468"
        Me.Button468.Size = New System.Drawing.Size(36, 36)
        '
        'Button467
        '
        Me.Button467.Location = New System.Drawing.Point(258, 91)
        Me.Button467.Name = "Button467"
        Me.Button467.Size = New System.Drawing.Size(36, 36)
        '
        'Button466
        '
        Me.Button466.Location = New System.Drawing.Point(222, 91)
        Me.Button466.Name = "Button466"
        Me.Button466.Size = New System.Drawing.Size(36, 36)
        '
        'Button465
        '
        Me.Button465.Location = New System.Drawing.Point(186, 91)
        Me.Button465.Name = "Button465"
        Me.Button465.Size = New System.Drawing.Size(36, 36)
        '
        'Button464
        '
        Me.Button464.Location = New System.Drawing.Point(150, 91)
        Me.Button464.Name = "Button464"
        Me.Button464.Size = New System.Drawing.Size(36, 36)
        '
        'Button463
        '
        Me.Button463.Location = New System.Drawing.Point(114, 91)
        Me.Button463.Name = "Button463"
        Me.Button463.Size = New System.Drawing.Size(36, 36)
        '
        'Button462
        '
        Me.Button462.Location = New System.Drawing.Point(78, 91)
        Me.Button462.Name = "Button462"
        Me.Button462.Size = New System.Drawing.Size(36, 36)
        '
        'Button461
        '
        Me.Button461.Location = New System.Drawing.Point(42, 91)
        Me.Button461.Name = "Button461"
        Me.Button461.Size = New System.Drawing.Size(36, 36)
        '
        'Button460
        '
        Me.Button460.Location = New System.Drawing.Point(6, 91)
        Me.Button460.Name = "Button460"
        Me.Button460.Size = New System.Drawing.Size(36, 36)
        '
        'Button459
        '
        Me.Button459.Location = New System.Drawing.Point(258, 55)
        Me.Button459.Name = "Button459"
        Me.Button459.Size = New System.Drawing.Size(36, 36)
        '
        'Button458
        '
        Me.Button458.Location = New System.Drawing.Point(222, 55)
        Me.Button458.Name = "Button458"
        Me.Button458.Size = New System.Drawing.Size(36, 36)
        '
        'Button457
        '
        Me.Button457.Location = New System.Drawing.Point(186, 55)
        Me.Button457.Name = "Button457"
        Me.Button457.Size = New System.Drawing.Size(36, 36)
        '
        'Button456
        '
        Me.Button456.Location = New System.Drawing.Point(150, 55)
        Me.Button456.Name = "Button456"
        Me.Button456.Size = New System.Drawing.Size(36, 36)
        '
        'Button469
        '
        Me.Button469.Location = New System.Drawing.Point(42, 127)
        Me.Button469.Name = "Button469"
        Me.Button469.Size = New System.Drawing.Size(36, 36)
        '
        'smw_woods
        '
        Me.smw_woods.Controls.Add(Me.Button470)
        Me.smw_woods.Controls.Add(Me.Button471)
        Me.smw_woods.Controls.Add(Me.Button472)
        Me.smw_woods.Controls.Add(Me.Button473)
        Me.smw_woods.Controls.Add(Me.Button474)
        Me.smw_woods.Location = New System.Drawing.Point(312, 194)
        Me.smw_woods.Name = "smw_woods"
        Me.smw_woods.Size = New System.Drawing.Size(192, 61)
        '
        'Button474
        '
        Me.Button474.Location = New System.Drawing.Point(150, 19)
        Me.Button474.Name = "Button474"
        Me.Button474.Size = New System.Drawing.Size(36, 36)
        '
        'Button473
        '
        Me.Button473.Location = New System.Drawing.Point(114, 19)
        Me.Button473.Name = "Button473"
        Me.Button473.Size = New System.Drawing.Size(36, 36)
        '
        'Button472
        '
        Me.Button472.Location = New System.Drawing.Point(78, 19)
        Me.Button472.Name = "Button472"
        Me.Button472.Size = New System.Drawing.Size(36, 36)
        '
        'Button471
        '
        Me.Button471.Location = New System.Drawing.Point(42, 19)
        Me.Button471.Name = "Button471"
        Me.Button471.Size = New System.Drawing.Size(36, 36)
        '
        'Button470
        '
        Me.Button470.Location = New System.Drawing.Point(6, 19)
        Me.Button470.Name = "Button470"
        Me.Button470.Size = New System.Drawing.Size(36, 36)
        '
        'smw_pipes
        '
        Me.smw_pipes.Controls.Add(Me.Button475)
        Me.smw_pipes.Controls.Add(Me.Button476)
        Me.smw_pipes.Controls.Add(Me.Button477)
        Me.smw_pipes.Controls.Add(Me.Button478)
        Me.smw_pipes.Controls.Add(Me.Button479)
        Me.smw_pipes.Controls.Add(Me.Button480)
        Me.smw_pipes.Controls.Add(Me.Button481)
        Me.smw_pipes.Controls.Add(Me.Button482)
        Me.smw_pipes.Controls.Add(Me.Button483)
        Me.smw_pipes.Controls.Add(Me.Button484)
        Me.smw_pipes.Controls.Add(Me.Button485)
        Me.smw_pipes.Controls.Add(Me.Button486)
        Me.smw_pipes.Controls.Add(Me.Button487)
        Me.smw_pipes.Controls.Add(Me.Button488)
        Me.smw_pipes.Controls.Add(Me.Button489)
        Me.smw_pipes.Controls.Add(Me.Button490)
        Me.smw_pipes.Controls.Add(Me.Button491)
        Me.smw_pipes.Controls.Add(Me.Button492)
        Me.smw_pipes.Controls.Add(Me.Button493)
        Me.smw_pipes.Controls.Add(Me.Button494)
        Me.smw_pipes.Controls.Add(Me.Button495)
        Me.smw_pipes.Controls.Add(Me.Button496)
        Me.smw_pipes.Controls.Add(Me.Button497)
        Me.smw_pipes.Controls.Add(Me.Button498)
        Me.smw_pipes.Location = New System.Drawing.Point(510, 194)
        Me.smw_pipes.Name = "smw_pipes"
        Me.smw_pipes.Size = New System.Drawing.Size(300, 133)
        '
        'Button498
        '
        Me.Button498.Location = New System.Drawing.Point(258, 91)
        Me.Button498.Name = "Button498"
        Me.Button498.Size = New System.Drawing.Size(36, 36)
        '
        'Button497
        '
        Me.Button497.Location = New System.Drawing.Point(222, 91)
        Me.Button497.Name = "Button497"
        Me.Button497.Size = New System.Drawing.Size(36, 36)
        '
        'Button496
        '
        Me.Button496.Location = New System.Drawing.Point(186, 91)
        Me.Button496.Name = "Button496"
        Me.Button496.Size = New System.Drawing.Size(36, 36)
        '
        'Button495
        '
        Me.Button495.Location = New System.Drawing.Point(150, 91)
        Me.Button495.Name = "Button495"
        Me.Button495.Size = New System.Drawing.Size(36, 36)
        '
        'Button494
        '
        Me.Button494.Location = New System.Drawing.Point(114, 91)
        Me.Button494.Name = "Button494"
        Me.Button494.Size = New System.Drawing.Size(36, 36)
        '
        'Button493
        '
        Me.Button493.Location = New System.Drawing.Point(78, 91)
        Me.Button493.Name = "Button493"
        Me.Button493.Size = New System.Drawing.Size(36, 36)
        '
        'Button492
        '
        Me.Button492.Location = New System.Drawing.Point(42, 91)
        Me.Button492.Name = "Button492"
        Me.Button492.Size = New System.Drawing.Size(36, 36)
        '
        'Button491
        '
        Me.Button491.Location = New System.Drawing.Point(6, 91)
        Me.Button491.Name = "Button491"
        Me.Button491.Size = New System.Drawing.Size(36, 36)
        '
        'Button490
        '
        Me.Button490.Location = New System.Drawing.Point(258, 55)
        Me.Button490.Name = "Button490"
        Me.Button490.Size = New System.Drawing.Size(36, 36)
        '
        'Button489
        '
        Me.Button489.Location = New System.Drawing.Point(222, 55)
        Me.Button489.Name = "Button489"
        Me.Button489.Size = New System.Drawing.Size(36, 36)
        '
        'Button488
        '
        Me.Button488.Location = New System.Drawing.Point(186, 55)
        Me.Button488.Name = "Button488"
        Me.Button488.Size = New System.Drawing.Size(36, 36)
        '
        'Button487
        '
        Me.Button487.Location = New System.Drawing.Point(150, 55)
        Me.Button487.Name = "Button487"
        Me.Button487.Size = New System.Drawing.Size(36, 36)
        '
        'Button486
        '
        Me.Button486.Location = New System.Drawing.Point(114, 55)
        Me.Button486.Name = "Button486"
        Me.Button486.Size = New System.Drawing.Size(36, 36)
        '
        'Button485
        '
        Me.Button485.Location = New System.Drawing.Point(78, 55)
        Me.Button485.Name = "Button485"
        Me.Button485.Size = New System.Drawing.Size(36, 36)
        '
        'Button484
        '
        Me.Button484.Location = New System.Drawing.Point(42, 55)
        Me.Button484.Name = "Button484"
        Me.Button484.Size = New System.Drawing.Size(36, 36)
        '
        'Button483
        '
        Me.Button483.Location = New System.Drawing.Point(6, 55)
        Me.Button483.Name = "Button483"
        Me.Button483.Size = New System.Drawing.Size(36, 36)
        '
        'Button482
        '
        Me.Button482.Location = New System.Drawing.Point(258, 19)
        Me.Button482.Name = "Button482"
        Me.Button482.Size = New System.Drawing.Size(36, 36)
        '
        'Button481
        '
        Me.Button481.Location = New System.Drawing.Point(222, 19)
        Me.Button481.Name = "Button481"
        Me.Button481.Size = New System.Drawing.Size(36, 36)
        '
        'Button480
        '
        Me.Button480.Location = New System.Drawing.Point(186, 19)
        Me.Button480.Name = "Button480"
        Me.Button480.Size = New System.Drawing.Size(36, 36)
        '
        'Button479
        '
        Me.Button479.Location = New System.Drawing.Point(150, 19)
        Me.Button479.Name = "Button479"
        Me.Button479.Size = New System.Drawing.Size(36, 36)
        '
        'Button478
        '
        Me.Button478.Location = New System.Drawing.Point(114, 19)
        Me.Button478.Name = "Button478"
        Me.Button478.Size = New System.Drawing.Size(36, 36)
        '
        'Button477
        '
        Me.Button477.Location = New System.Drawing.Point(78, 19)
        Me.Button477.Name = "Button477"
        Me.Button477.Size = New System.Drawing.Size(36, 36)
        '
        'Button476
        '
        Me.Button476.Location = New System.Drawing.Point(42, 19)
        Me.Button476.Name = "Button476"
        Me.Button476.Size = New System.Drawing.Size(36, 36)
        '
        'Button475
        '
        Me.Button475.Location = New System.Drawing.Point(6, 19)
        Me.Button475.Name = "Button475"
        Me.Button475.Size = New System.Drawing.Size(36, 36)
        '
        'smw_ghost
        '
        Me.smw_ghost.Controls.Add(Me.Button499)
        Me.smw_ghost.Controls.Add(Me.Button500)
        Me.smw_ghost.Controls.Add(Me.Button501)
        Me.smw_ghost.Controls.Add(Me.Button502)
        Me.smw_ghost.Controls.Add(Me.Button503)
        Me.smw_ghost.Location = New System.Drawing.Point(6, 369)
        Me.smw_ghost.Name = "smw_ghost"
        Me.smw_ghost.Size = New System.Drawing.Size(192, 61)
        '
        'Button503
        '
        Me.Button503.Location = New System.Drawing.Point(150, 19)
        Me.Button503.Name = "Button503"
        Me.Button503.Size = New System.Drawing.Size(36, 36)
        '
        'Button502
        '
        Me.Button502.Location = New System.Drawing.Point(114, 19)
        Me.Button502.Name = "Button502"
        Me.Button502.Size = New System.Drawing.Size(36, 36)
        '
        'Button501
        '
        Me.Button501.Location = New System.Drawing.Point(78, 19)
        Me.Button501.Name = "Button501"
        Me.Button501.Size = New System.Drawing.Size(36, 36)
        '
        'Button500
        '
        Me.Button500.Location = New System.Drawing.Point(42, 19)
        Me.Button500.Name = "Button500"
        Me.Button500.Size = New System.Drawing.Size(36, 36)
        '
        'Button499
        '
        Me.Button499.Location = New System.Drawing.Point(6, 19)
        Me.Button499.Name = "Button499"
        Me.Button499.Size = New System.Drawing.Size(36, 36)
        '
        'smw_castle
        '
        Me.smw_castle.Controls.Add(Me.Button504)
        Me.smw_castle.Controls.Add(Me.Button505)
        Me.smw_castle.Controls.Add(Me.Button506)
        Me.smw_castle.Controls.Add(Me.Button507)
        Me.smw_castle.Controls.Add(Me.Button508)
        Me.smw_castle.Controls.Add(Me.Button509)
        Me.smw_castle.Controls.Add(Me.Button510)
        Me.smw_castle.Controls.Add(Me.Button511)
        Me.smw_castle.Controls.Add(Me.Button512)
        Me.smw_castle.Controls.Add(Me.Button513)
        Me.smw_castle.Controls.Add(Me.Button514)
        Me.smw_castle.Controls.Add(Me.Button515)
        Me.smw_castle.Controls.Add(Me.Button516)
        Me.smw_castle.Controls.Add(Me.Button517)
        Me.smw_castle.Controls.Add(Me.Button518)
        Me.smw_castle.Controls.Add(Me.Button519)
        Me.smw_castle.Controls.Add(Me.Button520)
        Me.smw_castle.Controls.Add(Me.Button521)
        Me.smw_castle.Controls.Add(Me.Button522)
        Me.smw_castle.Controls.Add(Me.Button523)
        Me.smw_castle.Controls.Add(Me.Button524)
        Me.smw_castle.Controls.Add(Me.Button525)
        Me.smw_castle.Controls.Add(Me.Button526)
        Me.smw_castle.Controls.Add(Me.Button527)
        Me.smw_castle.Controls.Add(Me.Button528)
        Me.smw_castle.Controls.Add(Me.Button529)
        Me.smw_castle.Controls.Add(Me.Button530)
        Me.smw_castle.Controls.Add(Me.Button531)
        Me.smw_castle.Controls.Add(Me.Button532)
        Me.smw_castle.Controls.Add(Me.Button533)
        Me.smw_castle.Location = New System.Drawing.Point(204, 369)
        Me.smw_castle.Name = "smw_castle"
        Me.smw_castle.Size = New System.Drawing.Size(300, 169)
        '
        'Button533
        '
        Me.Button533.Location = New System.Drawing.Point(186, 127)
        Me.Button533.Name = "Button533"
        Me.Button533.Size = New System.Drawing.Size(36, 36)
        '
        'Button532
        '
        Me.Button532.Location = New System.Drawing.Point(150, 127)
        Me.Button532.Name = "Button532"
        Me.Button532.Size = New System.Drawing.Size(36, 36)
        '
        'Button531
        '
        Me.Button531.Location = New System.Drawing.Point(114, 127)
        Me.Button531.Name = "Button531"
        Me.Button531.Size = New System.Drawing.Size(36, 36)
        '
        'Button530
        '
        Me.Button530.Location = New System.Drawing.Point(78, 127)
        Me.Button530.Name = "Button530"
        Me.Button530.Size = New System.Drawing.Size(36, 36)
        '
        'Button529
        '
        Me.Button529.Location = New System.Drawing.Point(42, 127)
        Me.Button529.Name = "Button529"
        Me.Button529.Size = New System.Drawing.Size(36, 36)
        '
        'Button528
        '
        Me.Button528.Location = New System.Drawing.Point(6, 127)
        Me.Button528.Name = "Button528"
        Me.Button528.Size = New System.Drawing.Size(36, 36)
        '
        'Button527
        '
        Me.Button527.Location = New System.Drawing.Point(258, 91)
        Me.Button527.Name = "Button527"
        Me.Button527.Size = New System.Drawing.Size(36, 36)
        '
        'Button526
        '
        Me.Button526.Location = New System.Drawing.Point(222, 91)
        Me.Button526.Name = "Button526"
        Me.Button526.Size = New System.Drawing.Size(36, 36)
        '
        'Button525
        '
        Me.Button525.Location = New System.Drawing.Point(186, 91)
        Me.Button525.Name = "Button525"
        Me.Button525.Size = New System.Drawing.Size(36, 36)
        '
        'Button524
        '
        Me.Button524.Location = New System.Drawing.Point(150, 91)
        Me.Button524.Name = "Button524"
        Me.Button524.Size = New System.Drawing.Size(36, 36)
        '
        'Button523
        '
        Me.Button523.Location = New System.Drawing.Point(114, 91)
        Me.Button523.Name = "Button523"
        Me.Button523.Size = New System.Drawing.Size(36, 36)
        '
        'Button522
        '
        Me.Button522.Location = New System.Drawing.Point(78, 91)
        Me.Button522.Name = "Button522"
        Me.Button522.Size = New System.Drawing.Size(36, 36)
        '
        'Button521
        '
        Me.Button521.Location = New System.Drawing.Point(42, 91)
        Me.Button521.Name = "Button521"
        Me.Button521.Size = New System.Drawing.Size(36, 36)
        '
        'Button520
        '
        Me.Button520.Location = New System.Drawing.Point(6, 91)
        Me.Button520.Name = "Button520"
        Me.Button520.Size = New System.Drawing.Size(36, 36)
        '
        'Button519
        '
        Me.Button519.Location = New System.Drawing.Point(258, 55)
        Me.Button519.Name = "Button519"
        Me.Button519.Size = New System.Drawing.Size(36, 36)
        '
        'Button518
        '
        Me.Button518.Location = New System.Drawing.Point(222, 55)
        Me.Button518.Name = "Button518"
        Me.Button518.Size = New System.Drawing.Size(36, 36)
        '
        'Button517
        '
        Me.Button517.Location = New System.Drawing.Point(186, 55)
        Me.Button517.Name = "Button517"
        Me.Button517.Size = New System.Drawing.Size(36, 36)
        '
        'Button516
        '
        Me.Button516.Location = New System.Drawing.Point(150, 55)
        Me.Button516.Name = "Button516"
        Me.Button516.Size = New System.Drawing.Size(36, 36)
        '
        'Button515
        '
        Me.Button515.Location = New System.Drawing.Point(114, 55)
        Me.Button515.Name = "Button515"
        Me.Button515.Size = New System.Drawing.Size(36, 36)
        '
        'Button514
        '
        Me.Button514.Location = New System.Drawing.Point(78, 55)
        Me.Button514.Name = "Button514"
        Me.Button514.Size = New System.Drawing.Size(36, 36)
        '
        'Button513
        '
        Me.Button513.Location = New System.Drawing.Point(42, 55)
        Me.Button513.Name = "Button513"
        Me.Button513.Size = New System.Drawing.Size(36, 36)
        '
        'Button512
        '
        Me.Button512.Location = New System.Drawing.Point(6, 55)
        Me.Button512.Name = "Button512"
        Me.Button512.Size = New System.Drawing.Size(36, 36)
        '
        'Button511
        '
        Me.Button511.Location = New System.Drawing.Point(258, 19)
        Me.Button511.Name = "Button511"
        Me.Button511.Size = New System.Drawing.Size(36, 36)
        '
        'Button510
        '
        Me.Button510.Location = New System.Drawing.Point(222, 19)
        Me.Button510.Name = "Button510"
        Me.Button510.Size = New System.Drawing.Size(36, 36)
        '
        'Button509
        '
        Me.Button509.Location = New System.Drawing.Point(186, 19)
        Me.Button509.Name = "Button509"
        Me.Button509.Size = New System.Drawing.Size(36, 36)
        '
        'Button508
        '
        Me.Button508.Location = New System.Drawing.Point(150, 19)
        Me.Button508.Name = "Button508"
        Me.Button508.Size = New System.Drawing.Size(36, 36)
        '
        'Button507
        '
        Me.Button507.Location = New System.Drawing.Point(114, 19)
        Me.Button507.Name = "Button507"
        Me.Button507.Size = New System.Drawing.Size(36, 36)
        '
        'Button506
        '
        Me.Button506.Location = New System.Drawing.Point(78, 19)
        Me.Button506.Name = "Button506"
        Me.Button506.Size = New System.Drawing.Size(36, 36)
        '
        'Button505
        '
        Me.Button505.Location = New System.Drawing.Point(42, 19)
        Me.Button505.Name = "Button505"
        Me.Button505.Size = New System.Drawing.Size(36, 36)
        '
        'Button504
        '
        Me.Button504.Location = New System.Drawing.Point(6, 19)
        Me.Button504.Name = "Button504"
        Me.Button504.Size = New System.Drawing.Size(36, 36)
        '
        'smw_lava
        '
        Me.smw_lava.Controls.Add(Me.Button534)
        Me.smw_lava.Controls.Add(Me.Button535)
        Me.smw_lava.Controls.Add(Me.Button536)
        Me.smw_lava.Controls.Add(Me.Button537)
        Me.smw_lava.Controls.Add(Me.Button538)
        Me.smw_lava.Controls.Add(Me.Button539)
        Me.smw_lava.Controls.Add(Me.Button540)
        Me.smw_lava.Controls.Add(Me.Button541)
        Me.smw_lava.Controls.Add(Me.Button542)
        Me.smw_lava.Controls.Add(Me.Button543)
        Me.smw_lava.Controls.Add(Me.Button544)
        Me.smw_lava.Controls.Add(Me.Button545)
        Me.smw_lava.Controls.Add(Me.Button546)
        Me.smw_lava.Controls.Add(Me.Button547)
        Me.smw_lava.Controls.Add(Me.Button548)
        Me.smw_lava.Controls.Add(Me.Button549)
        Me.smw_lava.Controls.Add(Me.Button550)
        Me.smw_lava.Controls.Add(Me.Button551)
        Me.smw_lava.Controls.Add(Me.Button552)
        Me.smw_lava.Controls.Add(Me.Button553)
        Me.smw_lava.Controls.Add(Me.Button554)
        Me.smw_lava.Controls.Add(Me.Button555)
        Me.smw_lava.Controls.Add(Me.Button556)
        Me.smw_lava.Controls.Add(Me.Button557)
        Me.smw_lava.Controls.Add(Me.Button558)
        Me.smw_lava.Controls.Add(Me.Button559)
        Me.smw_lava.Controls.Add(Me.Button560)
        Me.smw_lava.Controls.Add(Me.Button561)
        Me.smw_lava.Controls.Add(Me.Button562)
        Me.smw_lava.Controls.Add(Me.Button563)
        Me.smw_lava.Controls.Add(Me.Button564)
        Me.smw_lava.Location = New System.Drawing.Point(510, 369)
        Me.smw_lava.Name = "smw_lava"
        Me.smw_lava.Size = New System.Drawing.Size(300, 169)
        '
        'Button564
        '
        Me.Button564.Location = New System.Drawing.Point(222, 127)
        Me.Button564.Name = "Button564"
        Me.Button564.Size = New System.Drawing.Size(36, 36)
        '
        'Button563
        '
        Me.Button563.Location = New System.Drawing.Point(186, 127)
        Me.Button563.Name = "Button563"
        Me.Button563.Size = New System.Drawing.Size(36, 36)
        '
        'Button562
        '
        Me.Button562.Location = New System.Drawing.Point(150, 127)
        Me.Button562.Name = "Button562"
        Me.Button562.Size = New System.Drawing.Size(36, 36)
        '
        'Button561
        '
        Me.Button561.Location = New System.Drawing.Point(114, 127)
        Me.Button561.Name = "Button561"
        Me.Button561.Size = New System.Drawing.Size(36, 36)
        '
        'Button560
        '
        Me.Button560.Location = New System.Drawing.Point(78, 127)
        Me.Button560.Name = "Button560"
        Me.Button560.Size = New System.Drawing.Size(36, 36)
        '
        'Button559
        '
        Me.Button559.Location = New System.Drawing.Point(42, 127)
        Me.Button559.Name = "Button559"
        Me.Button559.Size = New System.Drawing.Size(36, 36)
        '
        'Button558
        '
        Me.Button558.Location = New System.Drawing.Point(6, 127)
        Me.Button558.Name = "Button558"
        Me.Button558.Size = New System.Drawing.Size(36, 36)
        '
        'Button557
        '
        Me.Button557.Location = New System.Drawing.Point(258, 91)
        Me.Button557.Name = "Button557"
        Me.Button557.Size = New System.Drawing.Size(36, 36)
        '
        'Button556
        '
        Me.Button556.Location = New System.Drawing.Point(222, 91)
        Me.Button556.Name = "Button556"
        Me.Button556.Size = New System.Drawing.Size(36, 36)
        '
        'Button555
        '
        Me.Button555.Location = New System.Drawing.Point(186, 91)
        Me.Button555.Name = "Button555"
        Me.Button555.Size = New System.Drawing.Size(36, 36)
        '
        'Button554
        '
        Me.Button554.Location = New System.Drawing.Point(150, 91)
        Me.Button554.Name = "Button554"
        Me.Button554.Size = New System.Drawing.Size(36, 36)
        '
        'Button553
        '
        Me.Button553.Location = New System.Drawing.Point(114, 91)
        Me.Button553.Name = "Button553"
        Me.Button553.Size = New System.Drawing.Size(36, 36)
        '
        'Button552
        '
        Me.Button552.Location = New System.Drawing.Point(78, 91)
        Me.Button552.Name = "Button552"
        Me.Button552.Size = New System.Drawing.Size(36, 36)
        '
        'Button551
        '
        Me.Button551.Location = New System.Drawing.Point(42, 91)
        Me.Button551.Name = "Button551"
        Me.Button551.Size = New System.Drawing.Size(36, 36)
        '
        'Button550
        '
        Me.Button550.Location = New System.Drawing.Point(6, 91)
        Me.Button550.Name = "Button550"
        Me.Button550.Size = New System.Drawing.Size(36, 36)
        '
        'Button549
        '
        Me.Button549.Location = New System.Drawing.Point(258, 55)
        Me.Button549.Name = "Button549"
        Me.Button549.Size = New System.Drawing.Size(36, 36)
        '
        'Button548
        '
        Me.Button548.Location = New System.Drawing.Point(222, 55)
        Me.Button548.Name = "Button548"
        Me.Button548.Size = New System.Drawing.Size(36, 36)
        '
        'Button547
        '
        Me.Button547.Location = New System.Drawing.Point(186, 55)
        Me.Button547.Name = "Button547"
        Me.Button547.Size = New System.Drawing.Size(36, 36)
        '
        'Button546
        '
        Me.Button546.Location = New System.Drawing.Point(150, 55)
        Me.Button546.Name = "Button546"
        Me.Button546.Size = New System.Drawing.Size(36, 36)
        '
        'Button545
        '
        Me.Button545.Location = New System.Drawing.Point(114, 55)
        Me.Button545.Name = "Button545"
        Me.Button545.Size = New System.Drawing.Size(36, 36)
        '
        'Button544
        '
        Me.Button544.Location = New System.Drawing.Point(78, 55)
        Me.Button544.Name = "Button544"
        Me.Button544.Size = New System.Drawing.Size(36, 36)
        '
        'Button543
        '
        Me.Button543.Location = New System.Drawing.Point(42, 55)
        Me.Button543.Name = "Button543"
        Me.Button543.Size = New System.Drawing.Size(36, 36)
        '
        'Button542
        '
        Me.Button542.Location = New System.Drawing.Point(6, 55)
        Me.Button542.Name = "Button542"
        Me.Button542.Size = New System.Drawing.Size(36, 36)
        '
        'Button541
        '
        Me.Button541.Location = New System.Drawing.Point(258, 19)
        Me.Button541.Name = "Button541"
        Me.Button541.Size = New System.Drawing.Size(36, 36)
        '
        'Button540
        '
        Me.Button540.Location = New System.Drawing.Point(222, 19)
        Me.Button540.Name = "Button540"
        Me.Button540.Size = New System.Drawing.Size(36, 36)
        '
        'Button539
        '
        Me.Button539.Location = New System.Drawing.Point(186, 19)
        Me.Button539.Name = "Button539"
        Me.Button539.Size = New System.Drawing.Size(36, 36)
        '
        'Button538
        '
        Me.Button538.Location = New System.Drawing.Point(150, 19)
        Me.Button538.Name = "Button538"
        Me.Button538.Size = New System.Drawing.Size(36, 36)
        '
        'Button537
        '
        Me.Button537.Location = New System.Drawing.Point(114, 19)
        Me.Button537.Name = "Button537"
        Me.Button537.Size = New System.Drawing.Size(36, 36)
        '
        'Button536
        '
        Me.Button536.Location = New System.Drawing.Point(78, 19)
        Me.Button536.Name = "Button536"
        Me.Button536.Size = New System.Drawing.Size(36, 36)
        '
        'Button535
        '
        Me.Button535.Location = New System.Drawing.Point(42, 19)
        Me.Button535.Name = "Button535"
        Me.Button535.Size = New System.Drawing.Size(36, 36)
        '
        'Button534
        '
        Me.Button534.Location = New System.Drawing.Point(6, 19)
        Me.Button534.Name = "Button534"
        Me.Button534.Size = New System.Drawing.Size(36, 36)
        '
        'smw_switch
        '
        Me.smw_switch.Controls.Add(Me.Button565)
        Me.smw_switch.Controls.Add(Me.Button566)
        Me.smw_switch.Controls.Add(Me.Button567)
        Me.smw_switch.Controls.Add(Me.Button568)
        Me.smw_switch.Controls.Add(Me.Button569)
        Me.smw_switch.Controls.Add(Me.Button570)
        Me.smw_switch.Controls.Add(Me.Button571)
        Me.smw_switch.Controls.Add(Me.Button572)
        Me.smw_switch.Controls.Add(Me.Button573)
        Me.smw_switch.Controls.Add(Me.Button574)
        Me.smw_switch.Controls.Add(Me.Button575)
        Me.smw_switch.Controls.Add(Me.Button576)
        Me.smw_switch.Location = New System.Drawing.Point(6, 544)
        Me.smw_switch.Name = "smw_switch"
        Me.smw_switch.Size = New System.Drawing.Size(300, 97)
        '
        'Button576
        '
        Me.Button576.Location = New System.Drawing.Point(114, 55)
        Me.Button576.Name = "Button576"
        Me.Button576.Size = New System.Drawing.Size(36, 36)
        '
        'Button575
        '
        Me.Button575.Location = New System.Drawing.Point(78, 55)
        Me.Button575.Name = "Button575"
        Me.Button575.Size = New System.Drawing.Size(36, 36)
        '
        'Button574
        '
        Me.Button574.Location = New System.Drawing.Point(42, 55)
        Me.Button574.Name = "Button574"
        Me.Button574.Size = New System.Drawing.Size(36, 36)
        '
        'Button573
        '
        Me.Button573.Location = New System.Drawing.Point(6, 55)
        Me.Button573.Name = "Button573"
        Me.Button573.Size = New System.Drawing.Size(36, 36)
        '
        'Button572
        '
        Me.Button572.Location = New System.Drawing.Point(258, 19)
        Me.Button572.Name = "Button572"
        Me.Button572.Size = New System.Drawing.Size(36, 36)
        '
        'Button571
        '
        Me.Button571.Location = New System.Drawing.Point(222, 19)
        Me.Button571.Name = "Button571"
        Me.Button571.Size = New System.Drawing.Size(36, 36)
        '
        'Button570
        '
        Me.Button570.Location = New System.Drawing.Point(186, 19)
        Me.Button570.Name = "Button570"
        Me.Button570.Size = New System.Drawing.Size(36, 36)
        '
        'Button569
        '
        Me.Button569.Location = New System.Drawing.Point(150, 19)
        Me.Button569.Name = "Button569"
        Me.Button569.Size = New System.Drawing.Size(36, 36)
        '
        'Button568
        '
        Me.Button568.Location = New System.Drawing.Point(114, 19)
        Me.Button568.Name = "Button568"
        Me.Button568.Size = New System.Drawing.Size(36, 36)
        '
        'Button567
        '
        Me.Button567.Location = New System.Drawing.Point(78, 19)
        Me.Button567.Name = "Button567"
        Me.Button567.Size = New System.Drawing.Size(36, 36)
        '
        'Button566
        '
        Me.Button566.Location = New System.Drawing.Point(42, 19)
        Me.Button566.Name = "Button566"
        Me.Button566.Size = New System.Drawing.Size(36, 36)
        '
        'Button565
        '
        Me.Button565.Location = New System.Drawing.Point(6, 19)
        Me.Button565.Name = "Button565"
        Me.Button565.Size = New System.Drawing.Size(36, 36)
        '
        'smw_bonus
        '
        Me.smw_bonus.Controls.Add(Me.Button577)
        Me.smw_bonus.Controls.Add(Me.Button578)
        Me.smw_bonus.Controls.Add(Me.Button579)
        Me.smw_bonus.Controls.Add(Me.Button580)
        Me.smw_bonus.Controls.Add(Me.Button581)
        Me.smw_bonus.Controls.Add(Me.Button582)
        Me.smw_bonus.Controls.Add(Me.Button583)
        Me.smw_bonus.Controls.Add(Me.Button584)
        Me.smw_bonus.Controls.Add(Me.Button585)
        Me.smw_bonus.Controls.Add(Me.Button586)
        Me.smw_bonus.Controls.Add(Me.Button587)
        Me.smw_bonus.Controls.Add(Me.Button588)
        Me.smw_bonus.Controls.Add(Me.Button589)
        Me.smw_bonus.Location = New System.Drawing.Point(312, 544)
        Me.smw_bonus.Name = "smw_bonus"
        Me.smw_bonus.Size = New System.Drawing.Size(300, 97)
        '
        'Button589
        '
        Me.Button589.Location = New System.Drawing.Point(150, 55)
        Me.Button589.Name = "Button589"
        Me.Button589.Size = New System.Drawing.Size(36, 36)
        '
        'Button588
        '
        Me.Button588.Location = New System.Drawing.Point(114, 55)
        Me.Button588.Name = "Button588"
        Me.Button588.Size = New System.Drawing.Size(36, 36)
        '
        'Button587
        '
        Me.Button587.Location = New System.Drawing.Point(78, 55)
        Me.Button587.Name = "Button587"
        Me.Button587.Size = New System.Drawing.Size(36, 36)
        '
        'Button586
        '
        Me.Button586.Location = New System.Drawing.Point(42, 55)
        Me.Button586.Name = "Button586"
        Me.Button586.Size = New System.Drawing.Size(36, 36)
        '
        'Button585
        '
        Me.Button585.Location = New System.Drawing.Point(6, 55)
        Me.Button585.Name = "Button585"
        Me.Button585.Size = New System.Drawing.Size(36, 36)
        '
        'Button584
        '
        Me.Button584.Location = New System.Drawing.Point(258, 19)
        Me.Button584.Name = "Button584"
        Me.Button584.Size = New System.Drawing.Size(36, 36)
        '
        'Button583
        '
        Me.Button583.Location = New System.Drawing.Point(222, 19)
        Me.Button583.Name = "Button583"
        Me.Button583.Size = New System.Drawing.Size(36, 36)
        '
        'Button582
        '
        Me.Button582.Location = New System.Drawing.Point(186, 19)
        Me.Button582.Name = "Button582"
        Me.Button582.Size = New System.Drawing.Size(36, 36)
        '
        'Button581
        '
        Me.Button581.Location = New System.Drawing.Point(150, 19)
        Me.Button581.Name = "Button581"
        Me.Button581.Size = New System.Drawing.Size(36, 36)
        '
        'Button580
        '
        Me.Button580.Location = New System.Drawing.Point(114, 19)
        Me.Button580.Name = "Button580"
        Me.Button580.Size = New System.Drawing.Size(36, 36)
        '
        'Button579
        '
        Me.Button579.Location = New System.Drawing.Point(78, 19)
        Me.Button579.Name = "Button579"
        Me.Button579.Size = New System.Drawing.Size(36, 36)
        '
        'Button578
        '
        Me.Button578.Location = New System.Drawing.Point(42, 19)
        Me.Button578.Name = "Button578"
        Me.Button578.Size = New System.Drawing.Size(36, 36)
        '
        'Button577
        '
        Me.Button577.Location = New System.Drawing.Point(6, 19)
        Me.Button577.Name = "Button577"
        Me.Button577.Size = New System.Drawing.Size(36, 36)
        '
        'smw_sizable
        '
        Me.smw_sizable.Controls.Add(Me.Button590)
        Me.smw_sizable.Controls.Add(Me.Button591)
        Me.smw_sizable.Controls.Add(Me.Button592)
        Me.smw_sizable.Controls.Add(Me.Button593)
        Me.smw_sizable.Controls.Add(Me.Button594)
        Me.smw_sizable.Controls.Add(Me.Button595)
        Me.smw_sizable.Controls.Add(Me.Button596)
        Me.smw_sizable.Controls.Add(Me.Button597)
        Me.smw_sizable.Controls.Add(Me.Button598)
        Me.smw_sizable.Controls.Add(Me.Button599)
        Me.smw_sizable.Controls.Add(Me.Button600)
        Me.smw_sizable.Controls.Add(Me.Button601)
        Me.smw_sizable.Controls.Add(Me.Button602)
        Me.smw_sizable.Controls.Add(Me.Button603)
        Me.smw_sizable.Controls.Add(Me.Button604)
        Me.smw_sizable.Location = New System.Drawing.Point(6, 647)
        Me.smw_sizable.Name = "smw_sizable"
        Me.smw_sizable.Size = New System.Drawing.Size(300, 97)
        '
        'Button604
        '
        Me.Button604.Location = New System.Drawing.Point(222, 55)
        Me.Button604.Name = "Button604"
        Me.Button604.Size = New System.Drawing.Size(36, 36)
        '
        'Button603
        '
        Me.Button603.Location = New System.Drawing.Point(186, 55)
        Me.Button603.Name = "Button603"
        Me.Button603.Size = New System.Drawing.Size(36, 36)
        '
        'Button602
        '
        Me.Button602.Location = New System.Drawing.Point(150, 55)
        Me.Button602.Name = "Button602"
        Me.Button602.Size = New System.Drawing.Size(36, 36)
        '
        'Button601
        '
        Me.Button601.Location = New System.Drawing.Point(114, 55)
        Me.Button601.Name = "Button601"
        Me.Button601.Size = New System.Drawing.Size(36, 36)
        '
        'Button600
        '
        Me.Button600.Location = New System.Drawing.Point(78, 55)
        Me.Button600.Name = "Button600"
        Me.Button600.Size = New System.Drawing.Size(36, 36)
        '
        'Button599
        '
        Me.Button599.Location = New System.Drawing.Point(42, 55)
        Me.Button599.Name = "Button599"
        Me.Button599.Size = New System.Drawing.Size(36, 36)
        '
        'Button598
        '
        Me.Button598.Location = New System.Drawing.Point(6, 55)
        Me.Button598.Name = "Button598"
        Me.Button598.Size = New System.Drawing.Size(36, 36)
        '
        'Button597
        '
        Me.Button597.Location = New System.Drawing.Point(258, 19)
        Me.Button597.Name = "Button597"
        Me.Button597.Size = New System.Drawing.Size(36, 36)
        '
        'Button596
        '
        Me.Button596.Location = New System.Drawing.Point(222, 19)
        Me.Button596.Name = "Button596"
        Me.Button596.Size = New System.Drawing.Size(36, 36)
        '
        'Button595
        '
        Me.Button595.Location = New System.Drawing.Point(186, 19)
        Me.Button595.Name = "Button595"
        Me.Button595.Size = New System.Drawing.Size(36, 36)
        '
        'Button594
        '
        Me.Button594.Location = New System.Drawing.Point(150, 19)
        Me.Button594.Name = "Button594"
        Me.Button594.Size = New System.Drawing.Size(36, 36)
        '
        'Button593
        '
        Me.Button593.Location = New System.Drawing.Point(114, 19)
        Me.Button593.Name = "Button593"
        Me.Button593.Size = New System.Drawing.Size(36, 36)
        '
        'Button592
        '
        Me.Button592.Location = New System.Drawing.Point(78, 19)
        Me.Button592.Name = "Button592"
        Me.Button592.Size = New System.Drawing.Size(36, 36)
        '
        'Button591
        '
        Me.Button591.Location = New System.Drawing.Point(42, 19)
        Me.Button591.Name = "Button591"
        Me.Button591.Size = New System.Drawing.Size(36, 36)
        '
        'Button590
        '
        Me.Button590.Location = New System.Drawing.Point(6, 19)
        Me.Button590.Name = "Button590"
        Me.Button590.Size = New System.Drawing.Size(36, 36)
        '
        'smw_misc
        '
        Me.smw_misc.Controls.Add(Me.Button605)
        Me.smw_misc.Controls.Add(Me.Button606)
        Me.smw_misc.Controls.Add(Me.Button607)
        Me.smw_misc.Controls.Add(Me.Button608)
        Me.smw_misc.Controls.Add(Me.Button609)
        Me.smw_misc.Controls.Add(Me.Button610)
        Me.smw_misc.Controls.Add(Me.Button611)
        Me.smw_misc.Location = New System.Drawing.Point(312, 647)
        Me.smw_misc.Name = "smw_misc"
        Me.smw_misc.Size = New System.Drawing.Size(264, 61)
        '
        'Button611
        '
        Me.Button611.Location = New System.Drawing.Point(222, 19)
        Me.Button611.Name = "Button611"
        Me.Button611.Size = New System.Drawing.Size(36, 36)
        '
        'Button610
        '
        Me.Button610.Location = New System.Drawing.Point(186, 19)
        Me.Button610.Name = "Button610"
        Me.Button610.Size = New System.Drawing.Size(36, 36)
        '
        'Button609
        '
        Me.Button609.Location = New System.Drawing.Point(150, 19)
        Me.Button609.Name = "Button609"
        Me.Button609.Size = New System.Drawing.Size(36, 36)
        '
        'Button608
        '
        Me.Button608.Location = New System.Drawing.Point(114, 19)
        Me.Button608.Name = "Button608"
        Me.Button608.Size = New System.Drawing.Size(36, 36)
        '
        'Button607
        '
        Me.Button607.Location = New System.Drawing.Point(78, 19)
        Me.Button607.Name = "Button607"
        Me.Button607.Size = New System.Drawing.Size(36, 36)
        '
        'Button606
        '
        Me.Button606.Location = New System.Drawing.Point(42, 19)
        Me.Button606.Name = "Button606"
        Me.Button606.Size = New System.Drawing.Size(36, 36)
        '
        'Button605
        '
        Me.Button605.Location = New System.Drawing.Point(6, 19)
        Me.Button605.Name = "Button605"
        Me.Button605.Size = New System.Drawing.Size(36, 36)
        '
        'smw_special
        '
        Me.smw_special.Controls.Add(Me.Button612)
        Me.smw_special.Controls.Add(Me.Button613)
        Me.smw_special.Controls.Add(Me.Button614)
        Me.smw_special.Controls.Add(Me.Button615)
        Me.smw_special.Controls.Add(Me.Button616)
        Me.smw_special.Controls.Add(Me.Button617)
        Me.smw_special.Controls.Add(Me.Button618)
        Me.smw_special.Controls.Add(Me.Button619)
        Me.smw_special.Location = New System.Drawing.Point(582, 647)
        Me.smw_special.Name = "smw_special"
        Me.smw_special.Size = New System.Drawing.Size(300, 61)
        '
        'Button619
        '
        Me.Button619.Location = New System.Drawing.Point(258, 19)
        Me.Button619.Name = "Button619"
        Me.Button619.Size = New System.Drawing.Size(36, 36)
        '
        'Button618
        '
        Me.Button618.Location = New System.Drawing.Point(222, 19)
        Me.Button618.Name = "Button618"
        Me.Button618.Size = New System.Drawing.Size(36, 36)
        '
        'Button617
        '
        Me.Button617.Location = New System.Drawing.Point(186, 19)
        Me.Button617.Name = "Button617"
        Me.Button617.Size = New System.Drawing.Size(36, 36)
        '
        'Button616
        '
        Me.Button616.Location = New System.Drawing.Point(150, 19)
        Me.Button616.Name = "Button616"
        Me.Button616.Size = New System.Drawing.Size(36, 36)
        '
        'Button615
        '
        Me.Button615.Location = New System.Drawing.Point(114, 19)
        Me.Button615.Name = "Button615"
        Me.Button615.Size = New System.Drawing.Size(36, 36)
        '
        'Button614
        '
        Me.Button614.Location = New System.Drawing.Point(78, 19)
        Me.Button614.Name = "Button614"
        Me.Button614.Size = New System.Drawing.Size(36, 36)
        '
        'Button613
        '
        Me.Button613.Location = New System.Drawing.Point(42, 19)
        Me.Button613.Name = "Button613"
        Me.Button613.Size = New System.Drawing.Size(36, 36)
        '
        'Button612
        '
        Me.Button612.Location = New System.Drawing.Point(6, 19)
        Me.Button612.Name = "Button612"
        Me.Button612.Size = New System.Drawing.Size(36, 36)
        '
        'smw_hurts
        '
        Me.smw_hurts.Controls.Add(Me.Button620)
        Me.smw_hurts.Controls.Add(Me.Button621)
        Me.smw_hurts.Controls.Add(Me.Button622)
        Me.smw_hurts.Controls.Add(Me.Button623)
        Me.smw_hurts.Controls.Add(Me.Button624)
        Me.smw_hurts.Controls.Add(Me.Button625)
        Me.smw_hurts.Controls.Add(Me.Button626)
        Me.smw_hurts.Location = New System.Drawing.Point(6, 750)
        Me.smw_hurts.Name = "smw_hurts"
        Me.smw_hurts.Size = New System.Drawing.Size(264, 61)
        '
        'Button626
        '
        Me.Button626.Location = New System.Drawing.Point(222, 19)
        Me.Button626.Name = "Button626"
        Me.Button626.Size = New System.Drawing.Size(36, 36)
        '
        'Button625
        '
        Me.Button625.Location = New System.Drawing.Point(186, 19)
        Me.Button625.Name = "Button625"
        Me.Button625.Size = New System.Drawing.Size(36, 36)
        '
        'Button624
        '
        Me.Button624.Location = New System.Drawing.Point(150, 19)
        Me.Button624.Name = "Button624"
        Me.Button624.Size = New System.Drawing.Size(36, 36)
        '
        'Button623
        '
        Me.Button623.Location = New System.Drawing.Point(114, 19)
        Me.Button623.Name = "Button623"
        Me.Button623.Size = New System.Drawing.Size(36, 36)
        '
        'Button622
        '
        Me.Button622.Location = New System.Drawing.Point(78, 19)
        Me.Button622.Name = "Button622"
        Me.Button622.Size = New System.Drawing.Size(36, 36)
        '
        'Button621
        '
        Me.Button621.Location = New System.Drawing.Point(42, 19)
        Me.Button621.Name = "Button621"
        Me.Button621.Size = New System.Drawing.Size(36, 36)
        '
        'Button620
        '
        Me.Button620.Location = New System.Drawing.Point(6, 19)
        Me.Button620.Name = "Button620"
        Me.Button620.Size = New System.Drawing.Size(36, 36)
        '
        'misc_tileset
        '
        Me.misc_tileset.Controls.Add(Me.misc_zelda)
        Me.misc_tileset.Controls.Add(Me.GroupBox10)
        Me.misc_tileset.Controls.Add(Me.misc_metroidA)
        Me.misc_tileset.Controls.Add(Me.misc_metroidB)
        Me.misc_tileset.Controls.Add(Me.misc_players)
        Me.misc_tileset.Location = New System.Drawing.Point(12, 1083)
        Me.misc_tileset.Name = "misc_tileset"
        Me.misc_tileset.Size = New System.Drawing.Size(870, 333)
        '
        'misc_zelda
        '
        Me.misc_zelda.Controls.Add(Me.Button631)
        Me.misc_zelda.Controls.Add(Me.Button632)
        Me.misc_zelda.Location = New System.Drawing.Point(6, 19)
        Me.misc_zelda.Name = "misc_zelda"
        Me.misc_zelda.Size = New System.Drawing.Size(84, 61)
        '
        'Button632
        '
        Me.Button632.Location = New System.Drawing.Point(42, 19)
        Me.Button632.Name = "Button632"
        Me.Button632.Size = New System.Drawing.Size(36, 36)
        '
        'Button631
        '
        Me.Button631.Location = New System.Drawing.Point(6, 19)
        Me.Button631.Name = "Button631"
        Me.Button631.Size = New System.Drawing.Size(36, 36)
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Button627)
        Me.GroupBox10.Controls.Add(Me.Button628)
        Me.GroupBox10.Controls.Add(Me.Button629)
        Me.GroupBox10.Controls.Add(Me.Button630)
        Me.GroupBox10.Location = New System.Drawing.Point(96, 19)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(156, 61)
        '
        'Button630
        '
        Me.Button630.Location = New System.Drawing.Point(114, 19)
        Me.Button630.Name = "Button630"
        Me.Button630.Size = New System.Drawing.Size(36, 36)
        '
        'Button629
        '
        Me.Button629.Location = New System.Drawing.Point(78, 19)
        Me.Button629.Name = "Button629"
        Me.Button629.Size = New System.Drawing.Size(36, 36)
        '
        'Button628
        '
        Me.Button628.Location = New System.Drawing.Point(42, 19)
        Me.Button628.Name = "Button628"
        Me.Button628.Size = New System.Drawing.Size(36, 36)
        '
        'Button627
        '
        Me.Button627.Location = New System.Drawing.Point(6, 19)
        Me.Button627.Name = "Button627"
        Me.Button627.Size = New System.Drawing.Size(36, 36)
        '
        'misc_metroidA
        '
        Me.misc_metroidA.Controls.Add(Me.Button633)
        Me.misc_metroidA.Controls.Add(Me.Button634)
        Me.misc_metroidA.Controls.Add(Me.Button635)
        Me.misc_metroidA.Controls.Add(Me.Button636)
        Me.misc_metroidA.Controls.Add(Me.Button637)
        Me.misc_metroidA.Controls.Add(Me.Button638)
        Me.misc_metroidA.Controls.Add(Me.Button639)
        Me.misc_metroidA.Controls.Add(Me.Button640)
        Me.misc_metroidA.Controls.Add(Me.Button641)
        Me.misc_metroidA.Controls.Add(Me.Button642)
        Me.misc_metroidA.Controls.Add(Me.Button643)
        Me.misc_metroidA.Controls.Add(Me.Button644)
        Me.misc_metroidA.Controls.Add(Me.Button645)
        Me.misc_metroidA.Controls.Add(Me.Button646)
        Me.misc_metroidA.Controls.Add(Me.Button647)
        Me.misc_metroidA.Controls.Add(Me.Button648)
        Me.misc_metroidA.Controls.Add(Me.Button649)
        Me.misc_metroidA.Controls.Add(Me.Button650)
        Me.misc_metroidA.Controls.Add(Me.Button651)
        Me.misc_metroidA.Controls.Add(Me.Button652)
        Me.misc_metroidA.Controls.Add(Me.Button653)
        Me.misc_metroidA.Controls.Add(Me.Button654)
        Me.misc_metroidA.Controls.Add(Me.Button655)
        Me.misc_metroidA.Controls.Add(Me.Button656)
        Me.misc_metroidA.Controls.Add(Me.Button657)
        Me.misc_metroidA.Controls.Add(Me.Button658)
        Me.misc_metroidA.Controls.Add(Me.Button659)
        Me.misc_metroidA.Controls.Add(Me.Button660)
        Me.misc_metroidA.Controls.Add(Me.Button661)
        Me.misc_metroidA.Controls.Add(Me.Button662)
        Me.misc_metroidA.Controls.Add(Me.Button663)
        Me.misc_metroidA.Controls.Add(Me.Button664)
        Me.misc_metroidA.Controls.Add(Me.Button665)
        Me.misc_metroidA.Location = New System.Drawing.Point(258, 19)
        Me.misc_metroidA.Name = "misc_metroidA"
        Me.misc_metroidA.Size = New System.Drawing.Size(300, 205)
        '
        'Button665
        '
        Me.Button665.Location = New System.Drawing.Point(6, 163)
        Me.Button665.Name = "Button665"
        Me.Button665.Size = New System.Drawing.Size(36, 36)
        '
        'Button664
        '
        Me.Button664.Location = New System.Drawing.Point(258, 127)
        Me.Button664.Name = "Button664"
        Me.Button664.Size = New System.Drawing.Size(36, 36)
        '
        'Button663
        '
        Me.Button663.Location = New System.Drawing.Point(222, 127)
        Me.Button663.Name = "Button663"
        Me.Button663.Size = New System.Drawing.Size(36, 36)
        '
        'Button662
        '
        Me.Button662.Location = New System.Drawing.Point(186, 127)
        Me.Button662.Name = "Button662"
        Me.Button662.Size = New System.Drawing.Size(36, 36)
        '
        'Button661
        '
        Me.Button661.Location = New System.Drawing.Point(150, 127)
        Me.Button661.Name = "Button661"
        Me.Button661.Size = New System.Drawing.Size(36, 36)
        '
        'Button660
        '
        Me.Button660.Location = New System.Drawing.Point(114, 127)
        Me.Button660.Name = "Button660"
        Me.Button660.Size = New System.Drawing.Size(36, 36)
        '
        'Button659
        '
        Me.Button659.Location = New System.Drawing.Point(78, 127)
        Me.Button659.Name = "Button659"
        Me.Button659.Size = New System.Drawing.Size(36, 36)
        '
        'Button658
        '
        Me.Button658.Location = New System.Drawing.Point(42, 127)
        Me.Button658.Name = "Button658"
        Me.Button658.Size = New System.Drawing.Size(36, 36)
        '
        'Button657
        '
        Me.Button657.Location = New System.Drawing.Point(6, 127)
        Me.Button657.Name = "Button657"
        Me.Button657.Size = New System.Drawing.Size(36, 36)
        '
        'Button656
        '
        Me.Button656.Location = New System.Drawing.Point(258, 91)
        Me.Button656.Name = "Button656"
        Me.Button656.Size = New System.Drawing.Size(36, 36)
        '
        'Button655
        '
        Me.Button655.Location = New System.Drawing.Point(222, 91)
        Me.Button655.Name = "Button655"
        Me.Button655.Size = New System.Drawing.Size(36, 36)
        '
        'Button654
        '
        Me.Button654.Location = New System.Drawing.Point(186, 91)
        Me.Button654.Name = "Button654"
        Me.Button654.Size = New System.Drawing.Size(36, 36)
        '
        'Button653
        '
        Me.Button653.Location = New System.Drawing.Point(150, 91)
        Me.Button653.Name = "Button653"
        Me.Button653.Size = New System.Drawing.Size(36, 36)
        '
        'Button652
        '
        Me.Button652.Location = New System.Drawing.Point(114, 91)
        Me.Button652.Name = "Button652"
        Me.Button652.Size = New System.Drawing.Size(36, 36)
        '
        'Button651
        '
        Me.Button651.Location = New System.Drawing.Point(78, 91)
        Me.Button651.Name = "Button651"
        Me.Button651.Size = New System.Drawing.Size(36, 36)
        '
        'Button650
        '
        Me.Button650.Location = New System.Drawing.Point(42, 91)
        Me.Button650.Name = "Button650"
        Me.Button650.Size = New System.Drawing.Size(36, 36)
        '
        'Button649
        '
        Me.Button649.Location = New System.Drawing.Point(6, 91)
        Me.Button649.Name = "Button649"
        Me.Button649.Size = New System.Drawing.Size(36, 36)
        '
        'Button648
        '
        Me.Button648.Location = New System.Drawing.Point(258, 55)
        Me.Button648.Name = "Button648"
        Me.Button648.Size = New System.Drawing.Size(36, 36)
        '
        'Button647
        '
        Me.Button647.Location = New System.Drawing.Point(222, 55)
        Me.Button647.Name = "Button647"
        Me.Button647.Size = New System.Drawing.Size(36, 36)
        '
        'Button646
        '
        Me.Button646.Location = New System.Drawing.Point(186, 55)
        Me.Button646.Name = "Button646"
        Me.Button646.Size = New System.Drawing.Size(36, 36)
        '
        'Button645
        '
        Me.Button645.Location = New System.Drawing.Point(150, 55)
        Me.Button645.Name = "Button645"
        Me.Button645.Size = New System.Drawing.Size(36, 36)
        '
        'Button644
        '
        Me.Button644.Location = New System.Drawing.Point(114, 55)
        Me.Button644.Name = "Button644"
        Me.Button644.Size = New System.Drawing.Size(36, 36)
        '
        'Button643
        '
        Me.Button643.Location = New System.Drawing.Point(78, 55)
        Me.Button643.Name = "Button643"
        Me.Button643.Size = New System.Drawing.Size(36, 36)
        '
        'Button642
        '
        Me.Button642.Location = New System.Drawing.Point(42, 55)
        Me.Button642.Name = "Button642"
        Me.Button642.Size = New System.Drawing.Size(36, 36)
        '
        'Button641
        '
        Me.Button641.Location = New System.Drawing.Point(6, 55)
        Me.Button641.Name = "Button641"
        Me.Button641.Size = New System.Drawing.Size(36, 36)
        '
        'Button640
        '
        Me.Button640.Location = New System.Drawing.Point(258, 19)
        Me.Button640.Name = "Button640"
        Me.Button640.Size = New System.Drawing.Size(36, 36)
        '
        'Button639
        '
        Me.Button639.Location = New System.Drawing.Point(222, 19)
        Me.Button639.Name = "Button639"
        Me.Button639.Size = New System.Drawing.Size(36, 36)
        '
        'Button638
        '
        Me.Button638.Location = New System.Drawing.Point(186, 19)
        Me.Button638.Name = "Button638"
        Me.Button638.Size = New System.Drawing.Size(36, 36)
        '
        'Button637
        '
        Me.Button637.Location = New System.Drawing.Point(150, 19)
        Me.Button637.Name = "Button637"
        Me.Button637.Size = New System.Drawing.Size(36, 36)
        '
        'Button636
        '
        Me.Button636.Location = New System.Drawing.Point(114, 19)
        Me.Button636.Name = "Button636"
        Me.Button636.Size = New System.Drawing.Size(36, 36)
        '
        'Button635
        '
        Me.Button635.Location = New System.Drawing.Point(78, 19)
        Me.Button635.Name = "Button635"
        Me.Button635.Size = New System.Drawing.Size(36, 36)
        '
        'Button634
        '
        Me.Button634.Location = New System.Drawing.Point(42, 19)
        Me.Button634.Name = "Button634"
        Me.Button634.Size = New System.Drawing.Size(36, 36)
        '
        'Button633
        '
        Me.Button633.Location = New System.Drawing.Point(6, 19)
        Me.Button633.Name = "Button633"
        Me.Button633.Size = New System.Drawing.Size(36, 36)
        '
        'misc_metroidB
        '
        Me.misc_metroidB.Controls.Add(Me.Button666)
        Me.misc_metroidB.Controls.Add(Me.Button667)
        Me.misc_metroidB.Controls.Add(Me.Button668)
        Me.misc_metroidB.Controls.Add(Me.Button669)
        Me.misc_metroidB.Controls.Add(Me.Button670)
        Me.misc_metroidB.Controls.Add(Me.Button671)
        Me.misc_metroidB.Controls.Add(Me.Button672)
        Me.misc_metroidB.Controls.Add(Me.Button673)
        Me.misc_metroidB.Controls.Add(Me.Button674)
        Me.misc_metroidB.Controls.Add(Me.Button675)
        Me.misc_metroidB.Controls.Add(Me.Button676)
        Me.misc_metroidB.Controls.Add(Me.Button677)
        Me.misc_metroidB.Controls.Add(Me.Button678)
        Me.misc_metroidB.Controls.Add(Me.Button679)
        Me.misc_metroidB.Controls.Add(Me.Button680)
        Me.misc_metroidB.Controls.Add(Me.Button681)
        Me.misc_metroidB.Controls.Add(Me.Button682)
        Me.misc_metroidB.Controls.Add(Me.Button683)
        Me.misc_metroidB.Controls.Add(Me.Button684)
        Me.misc_metroidB.Controls.Add(Me.Button685)
        Me.misc_metroidB.Controls.Add(Me.Button686)
        Me.misc_metroidB.Controls.Add(Me.Button687)
        Me.misc_metroidB.Controls.Add(Me.Button688)
        Me.misc_metroidB.Location = New System.Drawing.Point(564, 19)
        Me.misc_metroidB.Name = "misc_metroidB"
        Me.misc_metroidB.Size = New System.Drawing.Size(300, 133)
        '
        'Button688
        '
        Me.Button688.Location = New System.Drawing.Point(222, 91)
        Me.Button688.Name = "Button688"
        Me.Button688.Size = New System.Drawing.Size(36, 36)
        '
        'Button687
        '
        Me.Button687.Location = New System.Drawing.Point(186, 91)
        Me.Button687.Name = "Button687"
        Me.Button687.Size = New System.Drawing.Size(36, 36)
        '
        'Button686
        '
        Me.Button686.Location = New System.Drawing.Point(150, 91)
        Me.Button686.Name = "Button686"
        Me.Button686.Size = New System.Drawing.Size(36, 36)
        '
        'Button685
        '
        Me.Button685.Location = New System.Drawing.Point(114, 91)
        Me.Button685.Name = "Button685"
        Me.Button685.Size = New System.Drawing.Size(36, 36)
        '
        'Button684
        '
        Me.Button684.Location = New System.Drawing.Point(78, 91)
        Me.Button684.Name = "Button684"
        Me.Button684.Size = New System.Drawing.Size(36, 36)
        '
        'Button683
        '
        Me.Button683.Location = New System.Drawing.Point(42, 91)
        Me.Button683.Name = "Button683"
        Me.Button683.Size = New System.Drawing.Size(36, 36)
        '
        'Button682
        '
        Me.Button682.Location = New System.Drawing.Point(6, 91)
        Me.Button682.Name = "Button682"
        Me.Button682.Size = New System.Drawing.Size(36, 36)
        '
        'Button681
        '
        Me.Button681.Location = New System.Drawing.Point(258, 55)
        Me.Button681.Name = "Button681"
        Me.Button681.Size = New System.Drawing.Size(36, 36)
        '
        'Button680
        '
        Me.Button680.Location = New System.Drawing.Point(222, 55)
        Me.Button680.Name = "Button680"
        Me.Button680.Size = New System.Drawing.Size(36, 36)
        '
        'Button679
        '
        Me.Button679.Location = New System.Drawing.Point(186, 55)
        Me.Button679.Name = "Button679"
        Me.Button679.Size = New System.Drawing.Size(36, 36)
        '
        'Button678
        '
        Me.Button678.Location = New System.Drawing.Point(150, 55)
        Me.Button678.Name = "Button678"
        Me.Button678.Size = New System.Drawing.Size(36, 36)
        '
        'Button677
        '
        Me.Button677.Location = New System.Drawing.Point(114, 55)
        Me.Button677.Name = "Button677"
        Me.Button677.Size = New System.Drawing.Size(36, 36)
        '
        'Button676
        '
        Me.Button676.Location = New System.Drawing.Point(78, 55)
        Me.Button676.Name = "Button676"
        Me.Button676.Size = New System.Drawing.Size(36, 36)
        '
        'Button675
        '
        Me.Button675.Location = New System.Drawing.Point(42, 55)
        Me.Button675.Name = "Button675"
        Me.Button675.Size = New System.Drawing.Size(36, 36)
        '
        'Button674
        '
        Me.Button674.Location = New System.Drawing.Point(6, 55)
        Me.Button674.Name = "Button674"
        Me.Button674.Size = New System.Drawing.Size(36, 36)
        '
        'Button673
        '
        Me.Button673.Location = New System.Drawing.Point(258, 19)
        Me.Button673.Name = "Button673"
        Me.Button673.Size = New System.Drawing.Size(36, 36)
        '
        'Button672
        '
        Me.Button672.Location = New System.Drawing.Point(222, 19)
        Me.Button672.Name = "Button672"
        Me.Button672.Size = New System.Drawing.Size(36, 36)
        '
        'Button671
        '
        Me.Button671.Location = New System.Drawing.Point(186, 19)
        Me.Button671.Name = "Button671"
        Me.Button671.Size = New System.Drawing.Size(36, 36)
        '
        'Button670
        '
        Me.Button670.Location = New System.Drawing.Point(150, 19)
        Me.Button670.Name = "Button670"
        Me.Button670.Size = New System.Drawing.Size(36, 36)
        '
        'Button669
        '
        Me.Button669.Location = New System.Drawing.Point(114, 19)
        Me.Button669.Name = "Button669"
        Me.Button669.Size = New System.Drawing.Size(36, 36)
        '
        'Button668
        '
        Me.Button668.Location = New System.Drawing.Point(78, 19)
        Me.Button668.Name = "Button668"
        Me.Button668.Size = New System.Drawing.Size(36, 36)
        '
        'Button667
        '
        Me.Button667.Location = New System.Drawing.Point(42, 19)
        Me.Button667.Name = "Button667"
        Me.Button667.Size = New System.Drawing.Size(36, 36)
        '
        'Button666
        '
        Me.Button666.Location = New System.Drawing.Point(6, 19)
        Me.Button666.Name = "Button666"
        Me.Button666.Size = New System.Drawing.Size(36, 36)
        '
        'misc_players
        '
        Me.misc_players.Controls.Add(Me.Button689)
        Me.misc_players.Controls.Add(Me.Button690)
        Me.misc_players.Controls.Add(Me.Button691)
        Me.misc_players.Controls.Add(Me.Button692)
        Me.misc_players.Controls.Add(Me.Button693)
        Me.misc_players.Controls.Add(Me.Button694)
        Me.misc_players.Controls.Add(Me.Button695)
        Me.misc_players.Controls.Add(Me.Button696)
        Me.misc_players.Controls.Add(Me.Button697)
        Me.misc_players.Controls.Add(Me.Button698)
        Me.misc_players.Controls.Add(Me.Button699)
        Me.misc_players.Controls.Add(Me.Button700)
        Me.misc_players.Controls.Add(Me.Button701)
        Me.misc_players.Location = New System.Drawing.Point(6, 230)
        Me.misc_players.Name = "misc_players"
        Me.misc_players.Size = New System.Drawing.Size(300, 97)
        '
        'Button698
        '
        Me.Button698.Location = New System.Drawing.Point(42, 55)
        Me.Button698.Name = "Button698"
        Me.Button698.Size = New System.Drawing.Size(36, 36)
        '
        'Button697
        '
        Me.Button697.Location = New System.Drawing.Point(6, 55)
        Me.Button697.Name = "Button697"
        Me.Button697.Size = New System.Drawing.Size(36, 36)
        '
        'Button696
        '
        Me.Button696.Location = New System.Drawing.Point(258, 19)
        Me.Button696.Name = "Button696"
        Me.Button696.Size = New System.Drawing.Size(36, 36)
        '
        'Button695
        '
        Me.Button695.Location = New System.Drawing.Point(222, 19)
        Me.Button695.Name = "Button695"
        Me.Button695.Size = New System.Drawing.Size(36, 36)
        '
        'Button694
        '
        Me.Button694.Location = New System.Drawing.Point(186, 19)
        Me.Button694.Name = "Button694"
        Me.Button694.Size = New System.Drawing.Size(36, 36)
        '
        'Button693
        '
        Me.Button693.Location = New System.Drawing.Point(150, 19)
        Me.Button693.Name = "Button693"
        Me.Button693.Size = New System.Drawing.Size(36, 36)
        '
        'Button692
        '
        Me.Button692.Location = New System.Drawing.Point(114, 19)
        Me.Button692.Name = "Button692"
        Me.Button692.Size = New System.Drawing.Size(36, 36)
        '
        'Button691
        '
        Me.Button691.Location = New System.Drawing.Point(78, 19)
        Me.Button691.Name = "Button691"
        Me.Button691.Size = New System.Drawing.Size(36, 36)
        '
        'Button690
        '
        Me.Button690.Location = New System.Drawing.Point(42, 19)
        Me.Button690.Name = "Button690"
        Me.Button690.Size = New System.Drawing.Size(36, 36)
        '
        'Button689
        '
        Me.Button689.Location = New System.Drawing.Point(6, 19)
        Me.Button689.Name = "Button689"
        Me.Button689.Size = New System.Drawing.Size(36, 36)
        '
        'Button699
        '
        Me.Button699.Location = New System.Drawing.Point(78, 55)
        Me.Button699.Name = "Button699"
        Me.Button699.Size = New System.Drawing.Size(36, 36)
        '
        'Button700
        '
        Me.Button700.Location = New System.Drawing.Point(114, 55)
        Me.Button700.Name = "Button700"
        Me.Button700.Size = New System.Drawing.Size(36, 36)
        '
        'Button701
        '
        Me.Button701.Location = New System.Drawing.Point(150, 55)
        Me.Button701.Name = "Button701"
        Me.Button701.Size = New System.Drawing.Size(36, 36)
        '
        'BlocksAndTiles
        '
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(924, 700)
        Me.Controls.Add(Me.Button343)
        Me.Controls.Add(Me.Button344)
        Me.Controls.Add(Me.Button345)
        Me.Controls.Add(Me.Button346)
        Me.Controls.Add(Me.Button347)
        Me.Controls.Add(Me.Button348)
        Me.Controls.Add(Me.smb_sizable)
        Me.Controls.Add(Me.smb_special)
        Me.Controls.Add(Me.smb_misc)
        Me.Controls.Add(Me.smb_pipes)
        Me.Controls.Add(Me.smb_dungeon)
        Me.Controls.Add(Me.smb_clouds)
        Me.Controls.Add(Me.smw_tileset)
        Me.Controls.Add(Me.misc_tileset)
        Me.Name = "BlocksAndTiles"
        Me.Text = "Blocks and tiles"
        Me.smb_sizable.ResumeLayout(False)
        Me.smb_special.ResumeLayout(False)
        Me.smb_misc.ResumeLayout(False)
        Me.smb_pipes.ResumeLayout(False)
        Me.smb_dungeon.ResumeLayout(False)
        Me.smb_clouds.ResumeLayout(False)
        Me.smw_tileset.ResumeLayout(False)
        Me.smw_grass.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.smw_cave.ResumeLayout(False)
        Me.smw_woods.ResumeLayout(False)
        Me.smw_pipes.ResumeLayout(False)
        Me.smw_ghost.ResumeLayout(False)
        Me.smw_castle.ResumeLayout(False)
        Me.smw_lava.ResumeLayout(False)
        Me.smw_switch.ResumeLayout(False)
        Me.smw_bonus.ResumeLayout(False)
        Me.smw_sizable.ResumeLayout(False)
        Me.smw_misc.ResumeLayout(False)
        Me.smw_special.ResumeLayout(False)
        Me.smw_hurts.ResumeLayout(False)
        Me.misc_tileset.ResumeLayout(False)
        Me.misc_zelda.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.misc_metroidA.ResumeLayout(False)
        Me.misc_metroidB.ResumeLayout(False)
        Me.misc_players.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Button348 As System.Windows.Forms.Button
    Friend WithEvents Button347 As System.Windows.Forms.Button
    Friend WithEvents Button346 As System.Windows.Forms.Button
    Friend WithEvents Button345 As System.Windows.Forms.Button
    Friend WithEvents Button344 As System.Windows.Forms.Button
    Friend WithEvents Button343 As System.Windows.Forms.Button
    Friend WithEvents smb_sizable As System.Windows.Forms.GroupBox
    Friend WithEvents Button357 As System.Windows.Forms.Button
    Friend WithEvents smb_special As System.Windows.Forms.GroupBox
    Friend WithEvents Button361 As System.Windows.Forms.Button
    Friend WithEvents Button360 As System.Windows.Forms.Button
    Friend WithEvents Button359 As System.Windows.Forms.Button
    Friend WithEvents Button358 As System.Windows.Forms.Button
    Friend WithEvents smb_misc As System.Windows.Forms.GroupBox
    Friend WithEvents Button369 As System.Windows.Forms.Button
    Friend WithEvents Button368 As System.Windows.Forms.Button
    Friend WithEvents Button367 As System.Windows.Forms.Button
    Friend WithEvents Button366 As System.Windows.Forms.Button
    Friend WithEvents Button365 As System.Windows.Forms.Button
    Friend WithEvents Button364 As System.Windows.Forms.Button
    Friend WithEvents Button363 As System.Windows.Forms.Button
    Friend WithEvents Button362 As System.Windows.Forms.Button
    Friend WithEvents smb_pipes As System.Windows.Forms.GroupBox
    Friend WithEvents Button376 As System.Windows.Forms.Button
    Friend WithEvents Button375 As System.Windows.Forms.Button
    Friend WithEvents Button374 As System.Windows.Forms.Button
    Friend WithEvents Button373 As System.Windows.Forms.Button
    Friend WithEvents Button372 As System.Windows.Forms.Button
    Friend WithEvents Button371 As System.Windows.Forms.Button
    Friend WithEvents Button370 As System.Windows.Forms.Button
    Friend WithEvents smb_dungeon As System.Windows.Forms.GroupBox
    Friend WithEvents Button383 As System.Windows.Forms.Button
    Friend WithEvents Button382 As System.Windows.Forms.Button
    Friend WithEvents Button381 As System.Windows.Forms.Button
    Friend WithEvents Button380 As System.Windows.Forms.Button
    Friend WithEvents Button379 As System.Windows.Forms.Button
    Friend WithEvents Button378 As System.Windows.Forms.Button
    Friend WithEvents Button377 As System.Windows.Forms.Button
    Friend WithEvents Button395 As System.Windows.Forms.Button
    Friend WithEvents Button394 As System.Windows.Forms.Button
    Friend WithEvents Button393 As System.Windows.Forms.Button
    Friend WithEvents Button392 As System.Windows.Forms.Button
    Friend WithEvents Button391 As System.Windows.Forms.Button
    Friend WithEvents Button390 As System.Windows.Forms.Button
    Friend WithEvents Button389 As System.Windows.Forms.Button
    Friend WithEvents Button388 As System.Windows.Forms.Button
    Friend WithEvents Button387 As System.Windows.Forms.Button
    Friend WithEvents Button386 As System.Windows.Forms.Button
    Friend WithEvents Button385 As System.Windows.Forms.Button
    Friend WithEvents Button384 As System.Windows.Forms.Button
    Friend WithEvents smb_clouds As System.Windows.Forms.GroupBox
    Friend WithEvents Button403 As System.Windows.Forms.Button
    Friend WithEvents Button402 As System.Windows.Forms.Button
    Friend WithEvents Button401 As System.Windows.Forms.Button
    Friend WithEvents Button400 As System.Windows.Forms.Button
    Friend WithEvents Button399 As System.Windows.Forms.Button
End Class
