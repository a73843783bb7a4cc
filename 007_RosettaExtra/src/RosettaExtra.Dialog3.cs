/*
 * Exposes the dialog's Label controls as internal virtual properties, each of which reads and
 * writes its own underscore-prefixed field of the same name. Every getter returns its field
 * directly and takes no lock. Every setter is marked Synchronized, so it locks on the form
 * instance and then stores the value. No accessor here creates, adds, removes, disposes or lays
 * out a control. Whatever assigns these properties therefore decides which Label objects the
 * dialog holds and when the dialog holds them.
 */
namespace RosettaExtra
{
    using System.Diagnostics;
    using System.Runtime.CompilerServices;
    using System.Windows.Forms;

    public partial class Dialog3 : Form
    {
        /// <summary>
        /// DebuggerNonUserCode marks both accessors as non-user code, so a debugger using Just My
        /// Code steps over them rather than into them. The attributes do not change what the
        /// accessors do at run time.
        /// </summary>
        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label630
        {
            // The getter has no Synchronized attribute, so a read never waits for the lock that
            // the setters take. It returns whatever reference the field holds at that moment.
            get
            {
                // This returns the stored reference itself, so a caller that changes the returned
                // Label's Text, Visible or position changes the very control that the field refers
                // to.
                return this._Label630;
            }
            // For an instance method, MethodImplOptions.Synchronized locks on this, the form
            // object. This setter therefore runs one at a time with every other Synchronized
            // setter in the class, and with any other code that locks on the same form.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Assignment only swaps which object the field points to. The previous Label stays
                // in whatever Controls collection it was in, and it is not disposed, so replacing
                // a control that is shown on the form takes separate handling.
                this._Label630 = value;
            }
        }

        /// <summary>
        /// The numbers in the property names are not in order. Declaration order here has no effect
        /// on behaviour, so find a property by name, not by its position.
        /// </summary>
        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label612
        {
            get
            {
                return this._Label612;
            }
            // The lock on the form is the same for every setter here, so a long-running caller
            // that holds the form's monitor holds up assignments to this property and to all the
            // others too.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label612 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label627
        {
            get
            {
                return this._Label627;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label627 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label623
        {
            get
            {
                return this._Label623;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label623 = value;
            }
        }

        /// <summary>
        /// Here DebuggerNonUserCode comes before CompilerGenerated, but the order of attributes in
        /// a list does not affect their meaning, so this property behaves like the ones that list
        /// them the other way round.
        /// </summary>
        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label626
        {
            get
            {
                return this._Label626;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label626 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label608
        {
            get
            {
                return this._Label608;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label608 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label625
        {
            get
            {
                return this._Label625;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label625 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label622
        {
            get
            {
                return this._Label622;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label622 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label624
        {
            get
            {
                return this._Label624;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label624 = value;
            }
        }

        /// <summary>
        /// Label600 follows the same pattern: an unlocked read of _Label600 and a Synchronized
        /// write to it, with no further logic.
        /// </summary>
        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label600
        {
            get
            {
                return this._Label600;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label600 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label621
        {
            get
            {
                return this._Label621;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label621 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label601
        {
            get
            {
                return this._Label601;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label601 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label620
        {
            get
            {
                return this._Label620;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label620 = value;
            }
        }

        /// <summary>
        /// Label484 breaks the 600-range run of names, but it is accessed just like its neighbours,
        /// so changing its accessors changes nothing for the other labels.
        /// </summary>
        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label484
        {
            get
            {
                return this._Label484;
            }
            // If a derived class overrides this setter and does not call the base setter,
            // _Label484 is never written, and the base getter goes on returning the old reference.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label484 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label602
        {
            get
            {
                return this._Label602;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label602 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label609
        {
            get
            {
                return this._Label609;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label609 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label603
        {
            get
            {
                return this._Label603;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label603 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label485
        {
            get
            {
                return this._Label485;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label485 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label610
        {
            get
            {
                return this._Label610;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label610 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label486
        {
            get
            {
                return this._Label486;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label486 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label611
        {
            get
            {
                return this._Label611;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label611 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label487
        {
            get
            {
                return this._Label487;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label487 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label604
        {
            get
            {
                return this._Label604;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label604 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label596
        {
            get
            {
                return this._Label596;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label596 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label605
        {
            get
            {
                return this._Label605;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label605 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label580
        {
            get
            {
                return this._Label580;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label580 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label606
        {
            get
            {
                return this._Label606;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label606 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label597
        {
            get
            {
                return this._Label597;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label597 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label607
        {
            get
            {
                return this._Label607;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label607 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label564
        {
            get
            {
                return this._Label564;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label564 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label598
        {
            get
            {
                return this._Label598;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label598 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label581
        {
            get
            {
                return this._Label581;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label581 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label599
        {
            get
            {
                return this._Label599;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label599 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label488
        {
            get
            {
                return this._Label488;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label488 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label592
        {
            get
            {
                return this._Label592;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label592 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label582
        {
            get
            {
                return this._Label582;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label582 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label593
        {
            get
            {
                return this._Label593;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label593 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label565
        {
            get
            {
                return this._Label565;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label565 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label594
        {
            get
            {
                return this._Label594;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label594 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label583
        {
            get
            {
                return this._Label583;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label583 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label595
        {
            get
            {
                return this._Label595;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label595 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label489
        {
            get
            {
                return this._Label489;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label489 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label576
        {
            get
            {
                return this._Label576;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label576 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label566
        {
            get
            {
                return this._Label566;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label566 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label590
        {
            get
            {
                return this._Label590;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label590 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label577
        {
            get
            {
                return this._Label577;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label577 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label591
        {
            get
            {
                return this._Label591;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label591 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label490
        {
            get
            {
                return this._Label490;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label490 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label584
        {
            get
            {
                return this._Label584;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label584 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label578
        {
            get
            {
                return this._Label578;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label578 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label585
        {
            get
            {
                return this._Label585;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label585 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label567
        {
            get
            {
                return this._Label567;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label567 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label586
        {
            get
            {
                return this._Label586;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label586 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label579
        {
            get
            {
                return this._Label579;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label579 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label587
        {
            get
            {
                return this._Label587;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label587 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label491
        {
            get
            {
                return this._Label491;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label491 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label572
        {
            get
            {
                return this._Label572;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label572 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label563
        {
            get
            {
                return this._Label563;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label563 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label573
        {
            get
            {
                return this._Label573;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label573 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label492
        {
            get
            {
                return this._Label492;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label492 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label574
        {
            get
            {
                return this._Label574;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label574 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label562
        {
            get
            {
                return this._Label562;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label562 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label575
        {
            get
            {
                return this._Label575;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label575 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label493
        {
            get
            {
                return this._Label493;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label493 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label568
        {
            get
            {
                return this._Label568;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label568 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label561
        {
            get
            {
                return this._Label561;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label561 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label569
        {
            get
            {
                return this._Label569;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label569 = value;
            }
        }

        /// <summary>
        /// Label464 opens a block of properties whose numbers mostly rise by one. They keep the
        /// same read-without-lock and write-under-lock split as the properties above.
        /// </summary>
        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label464
        {
            get
            {
                return this._Label464;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label464 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label570
        {
            get
            {
                return this._Label570;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label570 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label560
        {
            get
            {
                return this._Label560;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label560 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label571
        {
            get
            {
                return this._Label571;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label571 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label465
        {
            get
            {
                return this._Label465;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label465 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label466
        {
            get
            {
                return this._Label466;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label466 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label467
        {
            get
            {
                return this._Label467;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label467 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label468
        {
            get
            {
                return this._Label468;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label468 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label469
        {
            get
            {
                return this._Label469;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label469 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label470
        {
            get
            {
                return this._Label470;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label470 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label471
        {
            get
            {
                return this._Label471;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label471 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label472
        {
            get
            {
                return this._Label472;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label472 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label473
        {
            get
            {
                return this._Label473;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label473 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label474
        {
            get
            {
                return this._Label474;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label474 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label475
        {
            get
            {
                return this._Label475;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label475 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label476
        {
            get
            {
                return this._Label476;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label476 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label477
        {
            get
            {
                return this._Label477;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label477 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label478
        {
            get
            {
                return this._Label478;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label478 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label479
        {
            get
            {
                return this._Label479;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label479 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label480
        {
            get
            {
                return this._Label480;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label480 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label481
        {
            get
            {
                return this._Label481;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label481 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label482
        {
            get
            {
                return this._Label482;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label482 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label483
        {
            get
            {
                return this._Label483;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label483 = value;
            }
        }

        /// <summary>
        /// Label444 begins another consecutive-number block. Each property in it still wraps its
        /// own separate field, so no two properties share storage.
        /// </summary>
        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label444
        {
            get
            {
                return this._Label444;
            }
            // As with every setter here, this takes the form-wide lock only for the length of the
            // single field assignment.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label444 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label445
        {
            get
            {
                return this._Label445;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label445 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label446
        {
            get
            {
                return this._Label446;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label446 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label447
        {
            get
            {
                return this._Label447;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label447 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label448
        {
            get
            {
                return this._Label448;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label448 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label449
        {
            get
            {
                return this._Label449;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label449 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label450
        {
            get
            {
                return this._Label450;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label450 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label451
        {
            get
            {
                return this._Label451;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label451 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label452
        {
            get
            {
                return this._Label452;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label452 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label453
        {
            get
            {
                return this._Label453;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label453 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label454
        {
            get
            {
                return this._Label454;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label454 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label455
        {
            get
            {
                return this._Label455;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label455 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label456
        {
            get
            {
                return this._Label456;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label456 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label457
        {
            get
            {
                return this._Label457;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label457 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label458
        {
            get
            {
                return this._Label458;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label458 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label459
        {
            get
            {
                return this._Label459;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label459 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label460
        {
            get
            {
                return this._Label460;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label460 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label461
        {
            get
            {
                return this._Label461;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label461 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label462
        {
            get
            {
                return this._Label462;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label462 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label463
        {
            get
            {
                return this._Label463;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label463 = value;
            }
        }

        /// <summary>
        /// Label424 begins the last block, which runs through Label430. Its accessors match those
        /// above, so any change made to the pattern has to be made to each property on its own.
        /// </summary>
        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label424
        {
            get
            {
                return this._Label424;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label424 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label425
        {
            get
            {
                return this._Label425;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label425 = value;
            }
        }

        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label426
        {
            get
            {
                return this._Label426;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label426 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label427
        {
            get
            {
                return this._Label427;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label427 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label428
        {
            get
            {
                return this._Label428;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label428 = value;
            }
        }

        [DebuggerNonUserCode, CompilerGenerated]
        internal virtual Label Label429
        {
            get
            {
                return this._Label429;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label429 = value;
            }
        }

        /// <summary>
        /// Label430 is the final property. It reads _Label430 without locking and writes it under
        /// the form's monitor, the same as every property before it.
        /// </summary>
        [CompilerGenerated, DebuggerNonUserCode]
        internal virtual Label Label430
        {
            get
            {
                return this._Label430;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Storing a new reference here has no side effects beyond the field itself. No
                // event is raised, and the form does not redraw, as a result of this assignment.
                this._Label430 = value;
            }
        }
    }
}
