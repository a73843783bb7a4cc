/*
 * Exposes the form's split container, table layout panels, panel and many labels as properties
 * over backing fields. The getters only return the stored reference, which is null until something
 * assigns it. For SplitContainer2, TableLayoutPanel1 and TableLayoutPanel2, the setter also moves
 * MouseEnter handlers from the previous control to the new one, so the subscriptions follow
 * whichever instance is currently stored. Every setter carries MethodImplOptions.Synchronized,
 * which serialises calls on the form instance. Within the SplitContainer2, TableLayoutPanel1 and
 * TableLayoutPanel2 setters, the old control is unsubscribed before the field is overwritten,
 * because afterwards the code can no longer reach it.
 */
namespace RosettaExtra
{
    public partial class Dialog3 : global::System.Windows.Forms.Form
    {
        /// <summary>
        /// SplitContainer2 wires two different handlers: Panel1 raises
        /// TableLayoutPanelSyousuu_MouseEnter and Panel2 raises TableLayoutPanelSIs_MouseEnter.
        /// Because the property is internal virtual, a derived class in the same assembly can
        /// override it, and an override that does not call this setter also skips the handler
        /// wiring.
        /// </summary>
        internal virtual global::System.Windows.Forms.SplitContainer SplitContainer2
        {
            get
            {
                return _SplitContainer2;
            }
            // For an instance member, Synchronized takes a lock on the form object for the length
            // of the setter. Two threads assigning at once therefore cannot interleave the detach,
            // store and attach steps. The getter has no such attribute.
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Each local holds a delegate built from the same method on the same form
                // instance. Two delegates built that way compare equal, so the -= below removes
                // the subscription that an earlier += added through a separately created delegate.
                global::System.EventHandler obj = TableLayoutPanelSyousuu_MouseEnter;
                global::System.EventHandler obj2 = TableLayoutPanelSIs_MouseEnter;
                // On the first assignment the field is still null, so there is nothing to detach.
                // This check also keeps a null field from being dereferenced.
                if (_SplitContainer2 != null)
                {
                    // The handlers come off the old container's panels before the field changes.
                    // Without this step, the replaced container would keep firing into this form's
                    // handlers. Removing a delegate that was never added does nothing, so this is
                    // harmless after an unusual sequence of assignments.
                    _SplitContainer2.Panel1.MouseEnter -= obj;
                    _SplitContainer2.Panel2.MouseEnter -= obj2;
                }
                // The store sits between detach and attach, so the old instance is cleaned up and
                // the new one is wired. Assigning the same container again is handled the same
                // way: one -= and then one +=, leaving exactly one subscription per panel instead
                // of two.
                _SplitContainer2 = value;
                // Assigning null leaves the form with no stored container and no MouseEnter
                // subscriptions on any panel of it.
                if (_SplitContainer2 != null)
                {
                    // After this, entering Panel2 of the split container calls the same handler
                    // that TableLayoutPanel1 and TableLayoutPanel2 call.
                    _SplitContainer2.Panel1.MouseEnter += obj;
                    _SplitContainer2.Panel2.MouseEnter += obj2;
                }
            }
        }
        
        /// <summary>
        /// Label1742 and the other Label properties do no event wiring. Their setters only replace
        /// the reference, so assigning a new Label does not detach, hide, dispose or re-parent the
        /// previous one.
        /// </summary>
        internal virtual global::System.Windows.Forms.Label Label1742
        {
            get
            {
                return _Label1742;
            }
            // The attribute gives this setter the same lock on the form instance as the setters
            // that wire events, although a single reference store has no steps that could
            // interleave.
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Only the field changes; any other Label property that stored the same control is
                // unaffected.
                _Label1742 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1741
        {
            get
            {
                // Like every getter here, this returns the field as is, with no lazy creation.
                // Callers reading before assignment get null.
                return _Label1741;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1741 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1740
        {
            get
            {
                return _Label1740;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1740 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1739
        {
            get
            {
                return _Label1739;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1739 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1738
        {
            get
            {
                return _Label1738;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1738 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1737
        {
            get
            {
                // Reading Label1737 takes no lock.
                return _Label1737;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1737 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1736
        {
            get
            {
                return _Label1736;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1736 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1735
        {
            get
            {
                return _Label1735;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1735 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1734
        {
            get
            {
                return _Label1734;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1734 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1733
        {
            get
            {
                return _Label1733;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1733 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1732
        {
            get
            {
                return _Label1732;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1732 = value;
            }
        }
        
        /// <summary>
        /// TableLayoutPanel1 routes MouseEnter to TableLayoutPanelSIs_MouseEnter, the same handler
        /// as SplitContainer2.Panel2 and TableLayoutPanel2, so that handler runs for any of the
        /// three.
        /// </summary>
        internal virtual global::System.Windows.Forms.TableLayoutPanel TableLayoutPanel1
        {
            get
            {
                return _TableLayoutPanel1;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // This builds a fresh delegate on each call; the -= still matches the earlier +=
                // because delegates to the same method and target compare equal.
                global::System.EventHandler obj = TableLayoutPanelSIs_MouseEnter;
                // Detach runs first, for the same reason as in SplitContainer2: once
                // _TableLayoutPanel1 is overwritten, the old panel can no longer be reached to
                // unsubscribe it.
                if (_TableLayoutPanel1 != null)
                {
                    _TableLayoutPanel1.MouseEnter -= obj;
                }
                // Swapping in a different panel moves the single subscription rather than adding a
                // second one.
                _TableLayoutPanel1 = value;
                // Assigning null skips the attach, so the form ends with no TableLayoutPanel1 and
                // no subscription.
                if (_TableLayoutPanel1 != null)
                {
                    _TableLayoutPanel1.MouseEnter += obj;
                }
            }
        }
        
        /// <summary>
        /// Label1743 appears after TableLayoutPanel1 rather than with Label1742 to Label1732, but
        /// it works identically: a plain reference with no event wiring.
        /// </summary>
        internal virtual global::System.Windows.Forms.Label Label1743
        {
            get
            {
                return _Label1743;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1743 = value;
            }
        }
        
        /// <summary>
        /// Panel1 is stored without any MouseEnter subscription. It is a separate field from
        /// SplitContainer2.Panel1, which does get TableLayoutPanelSyousuu_MouseEnter through the
        /// SplitContainer2 setter.
        /// </summary>
        internal virtual global::System.Windows.Forms.Panel Panel1
        {
            get
            {
                return _Panel1;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Replacing Panel1 changes only the stored reference. Event handlers that other
                // code attached to the previous panel stay on that panel.
                _Panel1 = value;
            }
        }
        
        /// <summary>
        /// TableLayoutPanel2 repeats the TableLayoutPanel1 pattern with its own backing field.
        /// Assigning the same TableLayoutPanel instance to both properties subscribes it twice, so
        /// one mouse entry calls TableLayoutPanelSIs_MouseEnter twice.
        /// </summary>
        internal virtual global::System.Windows.Forms.TableLayoutPanel TableLayoutPanel2
        {
            get
            {
                return _TableLayoutPanel2;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // This is the same handler as TableLayoutPanel1 uses. Unsubscribing here through
                // TableLayoutPanel2 removes only one of the two entries if a single panel is
                // stored in both properties.
                global::System.EventHandler obj = TableLayoutPanelSIs_MouseEnter;
                if (_TableLayoutPanel2 != null)
                {
                    // This runs under the form lock taken by Synchronized, so a concurrent
                    // assignment cannot observe the old panel half detached.
                    _TableLayoutPanel2.MouseEnter -= obj;
                }
                // Order matters here: detach, store, attach.
                _TableLayoutPanel2 = value;
                if (_TableLayoutPanel2 != null)
                {
                    // Wiring happens only for a non-null value; a null assignment leaves the
                    // property empty and unsubscribed.
                    _TableLayoutPanel2.MouseEnter += obj;
                }
            }
        }
        
        /// <summary>
        /// Label1875 to Label1782 are plain reference properties with the same shape. Each getter
        /// returns its own backing field and each setter overwrites only that field, so they share
        /// no state beyond the form lock taken by their setters.
        /// </summary>
        internal virtual global::System.Windows.Forms.Label Label1875
        {
            get
            {
                return _Label1875;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Assigning null here clears only the stored reference; the label control itself
                // is neither removed nor disposed by this code.
                _Label1875 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1874
        {
            get
            {
                return _Label1874;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1874 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1873
        {
            get
            {
                return _Label1873;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1873 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1872
        {
            get
            {
                return _Label1872;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1872 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1871
        {
            get
            {
                return _Label1871;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1871 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1870
        {
            get
            {
                return _Label1870;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1870 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1869
        {
            get
            {
                // Because the getter is virtual, an override in a derived class could return a
                // different control from the one stored in _Label1869.
                return _Label1869;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1869 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1868
        {
            get
            {
                return _Label1868;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1868 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1867
        {
            get
            {
                return _Label1867;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1867 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1866
        {
            get
            {
                return _Label1866;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1866 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1865
        {
            get
            {
                return _Label1865;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1865 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1864
        {
            get
            {
                return _Label1864;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1864 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1863
        {
            get
            {
                return _Label1863;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // A reference assigned to Label1863 is not checked against the other label
                // properties, so one Label instance can sit behind several of them.
                _Label1863 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1862
        {
            get
            {
                return _Label1862;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1862 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1861
        {
            get
            {
                return _Label1861;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1861 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1860
        {
            get
            {
                return _Label1860;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1860 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1859
        {
            get
            {
                return _Label1859;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1859 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1858
        {
            get
            {
                return _Label1858;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1858 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1857
        {
            get
            {
                return _Label1857;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1857 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1856
        {
            get
            {
                return _Label1856;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1856 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1855
        {
            get
            {
                return _Label1855;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Repeated assignment of the same value is a no-op apart from taking the lock.
                _Label1855 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1854
        {
            get
            {
                return _Label1854;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1854 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1853
        {
            get
            {
                return _Label1853;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1853 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1852
        {
            get
            {
                return _Label1852;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1852 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1851
        {
            get
            {
                return _Label1851;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1851 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1850
        {
            get
            {
                return _Label1850;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1850 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1849
        {
            get
            {
                return _Label1849;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1849 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1848
        {
            get
            {
                return _Label1848;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1848 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1847
        {
            get
            {
                return _Label1847;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Label1847 has no event handlers to move, unlike the container properties, so
                // nothing here depends on the previous value.
                _Label1847 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1846
        {
            get
            {
                return _Label1846;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1846 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1845
        {
            get
            {
                return _Label1845;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1845 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1844
        {
            get
            {
                return _Label1844;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1844 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1843
        {
            get
            {
                return _Label1843;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1843 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1842
        {
            get
            {
                return _Label1842;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1842 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1841
        {
            get
            {
                return _Label1841;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1841 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1840
        {
            get
            {
                return _Label1840;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1840 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1839
        {
            get
            {
                return _Label1839;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1839 = value;
            }
        }
        
        /// <summary>
        /// The setter accepts any Label instance, including one belonging to another form; no
        /// ownership check is made.
        /// </summary>
        internal virtual global::System.Windows.Forms.Label Label1838
        {
            get
            {
                return _Label1838;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1838 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1837
        {
            get
            {
                return _Label1837;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1837 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1836
        {
            get
            {
                return _Label1836;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1836 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1835
        {
            get
            {
                return _Label1835;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1835 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1834
        {
            get
            {
                return _Label1834;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1834 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1833
        {
            get
            {
                return _Label1833;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1833 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1832
        {
            get
            {
                return _Label1832;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1832 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1831
        {
            get
            {
                return _Label1831;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1831 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1830
        {
            get
            {
                return _Label1830;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1830 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1829
        {
            get
            {
                return _Label1829;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1829 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1828
        {
            get
            {
                return _Label1828;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1828 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1827
        {
            get
            {
                return _Label1827;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1827 = value;
            }
        }
        
        /// <summary>
        /// The numbering steps from Label1827 straight to Label1825. Each property still maps only
        /// to the field of the same number.
        /// </summary>
        internal virtual global::System.Windows.Forms.Label Label1825
        {
            get
            {
                return _Label1825;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1825 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1824
        {
            get
            {
                return _Label1824;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1824 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1823
        {
            get
            {
                return _Label1823;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1823 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1822
        {
            get
            {
                return _Label1822;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1822 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1821
        {
            get
            {
                return _Label1821;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1821 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1820
        {
            get
            {
                return _Label1820;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1820 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1819
        {
            get
            {
                return _Label1819;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1819 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1818
        {
            get
            {
                return _Label1818;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1818 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1817
        {
            get
            {
                return _Label1817;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Reads and writes of Label1817 go through the same pattern: an unlocked get and a
                // set that locks the form instance.
                _Label1817 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1816
        {
            get
            {
                return _Label1816;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1816 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1815
        {
            get
            {
                return _Label1815;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1815 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1814
        {
            get
            {
                return _Label1814;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1814 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1813
        {
            get
            {
                return _Label1813;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1813 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1812
        {
            get
            {
                return _Label1812;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1812 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1811
        {
            get
            {
                return _Label1811;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1811 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1810
        {
            get
            {
                return _Label1810;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1810 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1809
        {
            get
            {
                return _Label1809;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1809 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1808
        {
            get
            {
                return _Label1808;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Code that caches the value from this getter keeps the old control after a later
                // assignment, because the property hands out the reference and does not track who
                // holds it.
                _Label1808 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1807
        {
            get
            {
                return _Label1807;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1807 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1806
        {
            get
            {
                return _Label1806;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1806 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1805
        {
            get
            {
                return _Label1805;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1805 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1804
        {
            get
            {
                return _Label1804;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1804 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1803
        {
            get
            {
                return _Label1803;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1803 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1802
        {
            get
            {
                return _Label1802;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1802 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1801
        {
            get
            {
                return _Label1801;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1801 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1800
        {
            get
            {
                return _Label1800;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1800 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1799
        {
            get
            {
                return _Label1799;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // As with the other labels, nothing is raised when Label1799 changes, so dependent
                // code is not notified of the new control.
                _Label1799 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1798
        {
            get
            {
                return _Label1798;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1798 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1797
        {
            get
            {
                return _Label1797;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1797 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1796
        {
            get
            {
                return _Label1796;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1796 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1795
        {
            get
            {
                return _Label1795;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1795 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1794
        {
            get
            {
                return _Label1794;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1794 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1793
        {
            get
            {
                return _Label1793;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1793 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1792
        {
            get
            {
                return _Label1792;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1792 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1791
        {
            get
            {
                return _Label1791;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1791 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1790
        {
            get
            {
                return _Label1790;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Label1790 follows the same rule: the form keeps one reference per property and
                // replaces it on each set.
                _Label1790 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1789
        {
            get
            {
                return _Label1789;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1789 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1788
        {
            get
            {
                return _Label1788;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1788 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1787
        {
            get
            {
                return _Label1787;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1787 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1786
        {
            get
            {
                return _Label1786;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1786 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1785
        {
            get
            {
                return _Label1785;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1785 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1784
        {
            get
            {
                return _Label1784;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1784 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1783
        {
            get
            {
                return _Label1783;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1783 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label1782
        {
            get
            {
                return _Label1782;
            }
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Label1782 ends the range of plain label properties. Like the rest, its setter
                // stores the value under the form lock and leaves all other fields untouched.
                _Label1782 = value;
            }
        }
    }
}
