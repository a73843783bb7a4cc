namespace RosettaExtra
{
    [Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class Dialog3 : System.Windows.Forms.Form
    {
        internal virtual System.Windows.Forms.Label Label431
        {
            get
            {
                return _Label431;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label431 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label432
        {
            get
            {
                return _Label432;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label432 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label433
        {
            get
            {
                return _Label433;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label433 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label434
        {
            get
            {
                return _Label434;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label434 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label435
        {
            get
            {
                return _Label435;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label435 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label436
        {
            get
            {
                return _Label436;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label436 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label437
        {
            get
            {
                return _Label437;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label437 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label438
        {
            get
            {
                return _Label438;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label438 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label439
        {
            get
            {
                return _Label439;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label439 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label440
        {
            get
            {
                return _Label440;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label440 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label441
        {
            get
            {
                return _Label441;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label441 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label442
        {
            get
            {
                return _Label442;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label442 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label443
        {
            get
            {
                return _Label443;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label443 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label422
        {
            get
            {
                return _Label422;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label422 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label423
        {
            get
            {
                return _Label423;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label423 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label420
        {
            get
            {
                return _Label420;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label420 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label421
        {
            get
            {
                return _Label421;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label421 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label415
        {
            get
            {
                return _Label415;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label415 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label417
        {
            get
            {
                return _Label417;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label417 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label413
        {
            get
            {
                return _Label413;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label413 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label414
        {
            get
            {
                return _Label414;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label414 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label411
        {
            get
            {
                return _Label411;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label411 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label412
        {
            get
            {
                return _Label412;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label412 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label409
        {
            get
            {
                return _Label409;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label409 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label410
        {
            get
            {
                return _Label410;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label410 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label407
        {
            get
            {
                return _Label407;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label407 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label408
        {
            get
            {
                return _Label408;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label408 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label148
        {
            get
            {
                return _Label148;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label148 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label406
        {
            get
            {
                return _Label406;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label406 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label117
        {
            get
            {
                return _Label117;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label117 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label145
        {
            get
            {
                return _Label145;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label145 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label108
        {
            get
            {
                return _Label108;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label108 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label112
        {
            get
            {
                return _Label112;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label112 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label495
        {
            get
            {
                return _Label495;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label495 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label502
        {
            get
            {
                return _Label502;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label502 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label494
        {
            get
            {
                return _Label494;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label494 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label497
        {
            get
            {
                return _Label497;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label497 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label499
        {
            get
            {
                return _Label499;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label499 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label496
        {
            get
            {
                return _Label496;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label496 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label501
        {
            get
            {
                return _Label501;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label501 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label498
        {
            get
            {
                return _Label498;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label498 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label503
        {
            get
            {
                return _Label503;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label503 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label500
        {
            get
            {
                return _Label500;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label500 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label504
        {
            get
            {
                return _Label504;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label504 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label506
        {
            get
            {
                return _Label506;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label506 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label508
        {
            get
            {
                return _Label508;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label508 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label510
        {
            get
            {
                return _Label510;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label510 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label512
        {
            get
            {
                return _Label512;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label512 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label505
        {
            get
            {
                return _Label505;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label505 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label507
        {
            get
            {
                return _Label507;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label507 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label509
        {
            get
            {
                return _Label509;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label509 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label511
        {
            get
            {
                return _Label511;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label511 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label513
        {
            get
            {
                return _Label513;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label513 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label515
        {
            get
            {
                return _Label515;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label515 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label516
        {
            get
            {
                return _Label516;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label516 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label519
        {
            get
            {
                return _Label519;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label519 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label523
        {
            get
            {
                return _Label523;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label523 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label521
        {
            get
            {
                return _Label521;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label521 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label514
        {
            get
            {
                return _Label514;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label514 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label517
        {
            get
            {
                return _Label517;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label517 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label518
        {
            get
            {
                return _Label518;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label518 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label520
        {
            get
            {
                return _Label520;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label520 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label522
        {
            get
            {
                return _Label522;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label522 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label524
        {
            get
            {
                return _Label524;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label524 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label526
        {
            get
            {
                return _Label526;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label526 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label525
        {
            get
            {
                return _Label525;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label525 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label527
        {
            get
            {
                return _Label527;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label527 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label528
        {
            get
            {
                return _Label528;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label528 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label536
        {
            get
            {
                return _Label536;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label536 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label534
        {
            get
            {
                return _Label534;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label534 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label535
        {
            get
            {
                return _Label535;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label535 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label538
        {
            get
            {
                return _Label538;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label538 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label529
        {
            get
            {
                return _Label529;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label529 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label530
        {
            get
            {
                return _Label530;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label530 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label531
        {
            get
            {
                return _Label531;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label531 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label532
        {
            get
            {
                return _Label532;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label532 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label533
        {
            get
            {
                return _Label533;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label533 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label539
        {
            get
            {
                return _Label539;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label539 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label540
        {
            get
            {
                return _Label540;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label540 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label541
        {
            get
            {
                return _Label541;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label541 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label542
        {
            get
            {
                return _Label542;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label542 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label544
        {
            get
            {
                return _Label544;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label544 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label545
        {
            get
            {
                return _Label545;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label545 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label546
        {
            get
            {
                return _Label546;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label546 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label547
        {
            get
            {
                return _Label547;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label547 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label548
        {
            get
            {
                return _Label548;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label548 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label549
        {
            get
            {
                return _Label549;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label549 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label550
        {
            get
            {
                return _Label550;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label550 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label551
        {
            get
            {
                return _Label551;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label551 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label552
        {
            get
            {
                return _Label552;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label552 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label553
        {
            get
            {
                return _Label553;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label553 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label554
        {
            get
            {
                return _Label554;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label554 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label555
        {
            get
            {
                return _Label555;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label555 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label556
        {
            get
            {
                return _Label556;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label556 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label557
        {
            get
            {
                return _Label557;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label557 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label558
        {
            get
            {
                return _Label558;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label558 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label559
        {
            get
            {
                return _Label559;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label559 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label537
        {
            get
            {
                return _Label537;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label537 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label543
        {
            get
            {
                return _Label543;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label543 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label837
        {
            get
            {
                return _Label837;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label837 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label848
        {
            get
            {
                return _Label848;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label848 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label868
        {
            get
            {
                return _Label868;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label868 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label867
        {
            get
            {
                return _Label867;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label867 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label891
        {
            get
            {
                return _Label891;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label891 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label890
        {
            get
            {
                return _Label890;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label890 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label888
        {
            get
            {
                return _Label888;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label888 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label887
        {
            get
            {
                return _Label887;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label887 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label884
        {
            get
            {
                return _Label884;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label884 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label885
        {
            get
            {
                return _Label885;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label885 = value;
            }
        }

        internal virtual System.Windows.Forms.TableLayoutPanel TableLayoutPanel42
        {
            get
            {
                return _TableLayoutPanel42;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler TableLayoutPanel42MouseEnterEventHandler = TableLayoutPanelSyousuu_MouseEnter;
                if (_TableLayoutPanel42 != null)
                {
                    _TableLayoutPanel42.MouseEnter -= TableLayoutPanel42MouseEnterEventHandler;
                }

                _TableLayoutPanel42 = value;
                if (_TableLayoutPanel42 != null)
                {
                    _TableLayoutPanel42.MouseEnter += TableLayoutPanel42MouseEnterEventHandler;
                }
            }
        }

        internal virtual System.Windows.Forms.Label Label674
        {
            get
            {
                return _Label674;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label674 = value;
            }
        }

        internal virtual System.Windows.Forms.Panel Panel4
        {
            get
            {
                return _Panel4;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Panel4 = value;
            }
        }

        internal virtual System.Windows.Forms.TableLayoutPanel TableLayoutPanel40
        {
            get
            {
                return _TableLayoutPanel40;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler TableLayoutPanel40MouseEnterEventHandler = TableLayoutPanelSyousuu_MouseEnter;
                if (_TableLayoutPanel40 != null)
                {
                    _TableLayoutPanel40.MouseEnter -= TableLayoutPanel40MouseEnterEventHandler;
                }

                _TableLayoutPanel40 = value;
                if (_TableLayoutPanel40 != null)
                {
                    _TableLayoutPanel40.MouseEnter += TableLayoutPanel40MouseEnterEventHandler;
                }
            }
        }

        internal virtual System.Windows.Forms.Label Label1156
        {
            get
            {
                return _Label1156;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1156 = value;
            }
        }
    }
}
