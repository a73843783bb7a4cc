/*
 * Exposes Label controls of the Dialog3 form as internal, virtual properties, each reading and
 * writing a private field of the same name with a leading underscore. Getters return their field
 * without a lock. Each setter carries MethodImplOptions.Synchronized, so assigning a label holds
 * the monitor of that Dialog3 instance for the one field write. The only state the properties
 * share is that instance monitor, and none reads another, so they can be used in any order. A
 * setter only replaces the stored reference and does not touch the form's Controls collection.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace RosettaExtra
{
	public partial class Dialog3 : Form
	{
		/// <summary>
		/// Because Label872 and every property below are internal, any code in this assembly can
		/// read or replace them, not just Dialog3. Because they are virtual, a class deriving from
		/// Dialog3 can override either accessor.
		/// </summary>
		internal virtual Label Label872
		{
			// A read takes no lock. A getter racing a setter on another thread returns either the
			// old or the new Label reference, never a torn value, because reference reads and
			// writes are atomic in .NET.
			get
			{
				return this._Label872;
			}
			// On an instance member, Synchronized makes the runtime enter the monitor of this
			// Dialog3 object before the body and exit it afterwards. This is the same monitor that
			// lock(this) inside the form or lock(dialog) from outside would use.
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				// Only the reference held by the field changes. The Label stored before is not
				// removed from Controls or disposed, and the new one is not added, so changing
				// which label appears on the form takes separate work on Controls.
				this._Label872 = value;
			}
		}

		/// <summary>
		/// Worked case: thread A sets Label872 and thread B sets Label889 on the same dialog at the
		/// same moment. Both setters need the one monitor of that instance, so B waits until A's
		/// assignment returns, even though the two write different fields.
		/// </summary>
		internal virtual Label Label889
		{
			get
			{
				return this._Label889;
			}
			// A subclass override of this setter does not pick up the MethodImpl attribute from
			// the base. Unless the override is also marked Synchronized, its body runs without
			// taking the instance monitor.
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				// Null is accepted and stored as is. After Label889 = null, the getter returns
				// null, and a caller that then reads, say, Label889.Text gets a
				// NullReferenceException.
				this._Label889 = value;
			}
		}

		/// <summary>
		/// The monitor is per instance, not per class. With two dialogs d1 and d2 open, assignments
		/// to d1.Label886 and d2.Label886 on different threads do not wait for each other.
		/// </summary>
		internal virtual Label Label886
		{
			get
			{
				return this._Label886;
			}
			// The lock guards the field write only, not the Label it points to. Under Windows
			// Forms rules, members of the label itself, such as Text or Visible, still belong to
			// the thread that created the control, and the monitor does nothing about that.
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label886 = value;
			}
		}

		/// <summary>
		/// Assigning the Label that is already stored is allowed. The setter does not compare old
		/// and new values, so it still takes the monitor and rewrites the field with the same
		/// reference.
		/// </summary>
		internal virtual Label Label883
		{
			get
			{
				return this._Label883;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label883 = value;
			}
		}

		internal virtual Label Label882
		{
			get
			{
				return this._Label882;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label882 = value;
			}
		}

		internal virtual Label Label881
		{
			// Because reads skip the monitor, a read of Label881 followed by a write that depends
			// on it is not one atomic step. A setter on another thread can run in between, and its
			// value is then overwritten.
			get
			{
				return this._Label881;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label881 = value;
			}
		}

		internal virtual Label Label880
		{
			get
			{
				return this._Label880;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label880 = value;
			}
		}

		internal virtual Label Label879
		{
			get
			{
				return this._Label879;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label879 = value;
			}
		}

		/// <summary>
		/// While any code holds the monitor of this dialog, for example lock(dialog) around a long
		/// operation, every setter here blocks until it is released. The getters keep returning at
		/// once.
		/// </summary>
		internal virtual Label Label878
		{
			get
			{
				return this._Label878;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label878 = value;
			}
		}

		internal virtual Label Label877
		{
			get
			{
				return this._Label877;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label877 = value;
			}
		}

		internal virtual Label Label876
		{
			get
			{
				return this._Label876;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label876 = value;
			}
		}

		internal virtual Label Label875
		{
			get
			{
				return this._Label875;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label875 = value;
			}
		}

		internal virtual Label Label874
		{
			get
			{
				return this._Label874;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label874 = value;
			}
		}

		internal virtual Label Label873
		{
			get
			{
				return this._Label873;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label873 = value;
			}
		}

		/// <summary>
		/// Monitors in .NET are reentrant. Setting Label866 from code already inside lock(this) on
		/// the same dialog, or from another synchronized member of it, enters the monitor again
		/// instead of deadlocking.
		/// </summary>
		internal virtual Label Label866
		{
			get
			{
				return this._Label866;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label866 = value;
			}
		}

		internal virtual Label Label871
		{
			get
			{
				return this._Label871;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label871 = value;
			}
		}

		internal virtual Label Label827
		{
			get
			{
				return this._Label827;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label827 = value;
			}
		}

		internal virtual Label Label870
		{
			get
			{
				return this._Label870;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label870 = value;
			}
		}

		/// <summary>
		/// Code inside Dialog3 that assigns _Label865 directly, rather than through this property,
		/// takes no monitor and skips any override a subclass has supplied.
		/// </summary>
		internal virtual Label Label865
		{
			get
			{
				return this._Label865;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label865 = value;
			}
		}

		internal virtual Label Label869
		{
			get
			{
				return this._Label869;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label869 = value;
			}
		}

		internal virtual Label Label855
		{
			get
			{
				return this._Label855;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label855 = value;
			}
		}

		internal virtual Label Label864
		{
			get
			{
				return this._Label864;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label864 = value;
			}
		}

		internal virtual Label Label863
		{
			get
			{
				return this._Label863;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label863 = value;
			}
		}

		internal virtual Label Label862
		{
			get
			{
				return this._Label862;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label862 = value;
			}
		}

		internal virtual Label Label861
		{
			get
			{
				return this._Label861;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label861 = value;
			}
		}

		/// <summary>
		/// Calls to Label840 dispatch virtually. When the object is a subclass that overrides the
		/// getter, every caller in the assembly receives the override's result, not this field.
		/// </summary>
		internal virtual Label Label840
		{
			get
			{
				return this._Label840;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label840 = value;
			}
		}

		internal virtual Label Label860
		{
			get
			{
				return this._Label860;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label860 = value;
			}
		}

		internal virtual Label Label847
		{
			get
			{
				return this._Label847;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label847 = value;
			}
		}

		internal virtual Label Label856
		{
			get
			{
				return this._Label856;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label856 = value;
			}
		}

		internal virtual Label Label844
		{
			get
			{
				return this._Label844;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label844 = value;
			}
		}

		internal virtual Label Label835
		{
			get
			{
				return this._Label835;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label835 = value;
			}
		}

		internal virtual Label Label838
		{
			get
			{
				return this._Label838;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label838 = value;
			}
		}

		internal virtual Label Label836
		{
			get
			{
				return this._Label836;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label836 = value;
			}
		}

		internal virtual Label Label834
		{
			get
			{
				return this._Label834;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label834 = value;
			}
		}

		internal virtual Label Label833
		{
			get
			{
				return this._Label833;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label833 = value;
			}
		}

		internal virtual Label Label832
		{
			get
			{
				return this._Label832;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label832 = value;
			}
		}

		internal virtual Label Label831
		{
			get
			{
				return this._Label831;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label831 = value;
			}
		}

		internal virtual Label Label830
		{
			get
			{
				return this._Label830;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label830 = value;
			}
		}

		internal virtual Label Label829
		{
			get
			{
				return this._Label829;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label829 = value;
			}
		}

		internal virtual Label Label828
		{
			get
			{
				return this._Label828;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label828 = value;
			}
		}

		internal virtual Label Label826
		{
			get
			{
				return this._Label826;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label826 = value;
			}
		}

		/// <summary>
		/// The getter hands out the stored reference, not a copy. Text or layout changed through
		/// the returned Label shows on the same control that every other holder of the reference
		/// sees.
		/// </summary>
		internal virtual Label Label794
		{
			get
			{
				return this._Label794;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label794 = value;
			}
		}

		internal virtual Label Label825
		{
			get
			{
				return this._Label825;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label825 = value;
			}
		}

		internal virtual Label Label824
		{
			get
			{
				return this._Label824;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label824 = value;
			}
		}

		internal virtual Label Label793
		{
			get
			{
				return this._Label793;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label793 = value;
			}
		}

		internal virtual Label Label823
		{
			get
			{
				return this._Label823;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label823 = value;
			}
		}

		/// <summary>
		/// If a worker thread holds the dialog's monitor, a setter called on the UI thread blocks
		/// that thread. The form then stops processing messages until the worker releases the
		/// monitor.
		/// </summary>
		internal virtual Label Label752
		{
			get
			{
				return this._Label752;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label752 = value;
			}
		}

		internal virtual Label Label822
		{
			get
			{
				return this._Label822;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label822 = value;
			}
		}

		internal virtual Label Label821
		{
			get
			{
				return this._Label821;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label821 = value;
			}
		}

		internal virtual Label Label820
		{
			get
			{
				return this._Label820;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label820 = value;
			}
		}

		internal virtual Label Label819
		{
			get
			{
				return this._Label819;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label819 = value;
			}
		}

		internal virtual Label Label818
		{
			get
			{
				return this._Label818;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label818 = value;
			}
		}

		internal virtual Label Label817
		{
			get
			{
				return this._Label817;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label817 = value;
			}
		}

		internal virtual Label Label816
		{
			get
			{
				return this._Label816;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label816 = value;
			}
		}

		internal virtual Label Label815
		{
			get
			{
				return this._Label815;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label815 = value;
			}
		}

		internal virtual Label Label814
		{
			get
			{
				return this._Label814;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label814 = value;
			}
		}

		internal virtual Label Label813
		{
			get
			{
				return this._Label813;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label813 = value;
			}
		}

		internal virtual Label Label812
		{
			get
			{
				return this._Label812;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label812 = value;
			}
		}

		internal virtual Label Label811
		{
			get
			{
				return this._Label811;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label811 = value;
			}
		}

		internal virtual Label Label810
		{
			get
			{
				return this._Label810;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label810 = value;
			}
		}

		internal virtual Label Label809
		{
			get
			{
				return this._Label809;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label809 = value;
			}
		}

		/// <summary>
		/// The monitor is released when the setter exits, including when it exits through an
		/// exception. The single field assignment here contains nothing that can throw.
		/// </summary>
		internal virtual Label Label808
		{
			get
			{
				return this._Label808;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label808 = value;
			}
		}

		internal virtual Label Label807
		{
			get
			{
				return this._Label807;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label807 = value;
			}
		}

		internal virtual Label Label806
		{
			get
			{
				return this._Label806;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label806 = value;
			}
		}

		internal virtual Label Label805
		{
			get
			{
				return this._Label805;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label805 = value;
			}
		}

		internal virtual Label Label804
		{
			get
			{
				return this._Label804;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label804 = value;
			}
		}

		internal virtual Label Label803
		{
			get
			{
				return this._Label803;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label803 = value;
			}
		}

		internal virtual Label Label802
		{
			get
			{
				return this._Label802;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label802 = value;
			}
		}

		internal virtual Label Label801
		{
			get
			{
				return this._Label801;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label801 = value;
			}
		}

		internal virtual Label Label800
		{
			get
			{
				return this._Label800;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label800 = value;
			}
		}

		internal virtual Label Label799
		{
			get
			{
				return this._Label799;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label799 = value;
			}
		}

		internal virtual Label Label798
		{
			get
			{
				return this._Label798;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label798 = value;
			}
		}

		internal virtual Label Label797
		{
			get
			{
				return this._Label797;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label797 = value;
			}
		}

		internal virtual Label Label796
		{
			get
			{
				return this._Label796;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label796 = value;
			}
		}

		internal virtual Label Label795
		{
			get
			{
				return this._Label795;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label795 = value;
			}
		}

		internal virtual Label Label715
		{
			get
			{
				return this._Label715;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label715 = value;
			}
		}

		/// <summary>
		/// A blocked setter waits for the monitor with no timeout and proceeds only once the holder
		/// exits. A holder that never exits therefore keeps Label687 and every other setter on that
		/// dialog waiting.
		/// </summary>
		internal virtual Label Label687
		{
			get
			{
				return this._Label687;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label687 = value;
			}
		}

		internal virtual Label Label714
		{
			get
			{
				return this._Label714;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label714 = value;
			}
		}

		internal virtual Label Label713
		{
			get
			{
				return this._Label713;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label713 = value;
			}
		}

		internal virtual Label Label711
		{
			get
			{
				return this._Label711;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label711 = value;
			}
		}

		internal virtual Label Label710
		{
			get
			{
				return this._Label710;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label710 = value;
			}
		}

		internal virtual Label Label709
		{
			get
			{
				return this._Label709;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label709 = value;
			}
		}

		internal virtual Label Label707
		{
			get
			{
				return this._Label707;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label707 = value;
			}
		}

		internal virtual Label Label706
		{
			get
			{
				return this._Label706;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label706 = value;
			}
		}

		internal virtual Label Label705
		{
			get
			{
				return this._Label705;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label705 = value;
			}
		}

		internal virtual Label Label704
		{
			get
			{
				return this._Label704;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label704 = value;
			}
		}

		/// <summary>
		/// Each property here follows one shape: an unlocked getter, a Synchronized setter and a
		/// backing field with a leading underscore. A label property added later keeps the same
		/// locking behavior only if it copies this shape, attribute included.
		/// </summary>
		internal virtual Label Label703
		{
			get
			{
				return this._Label703;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label703 = value;
			}
		}

		internal virtual Label Label702
		{
			get
			{
				return this._Label702;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label702 = value;
			}
		}

		internal virtual Label Label701
		{
			get
			{
				return this._Label701;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label701 = value;
			}
		}

		internal virtual Label Label700
		{
			get
			{
				return this._Label700;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label700 = value;
			}
		}

		internal virtual Label Label699
		{
			get
			{
				return this._Label699;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label699 = value;
			}
		}

		internal virtual Label Label698
		{
			get
			{
				return this._Label698;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label698 = value;
			}
		}

		internal virtual Label Label697
		{
			get
			{
				return this._Label697;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label697 = value;
			}
		}

		internal virtual Label Label696
		{
			get
			{
				return this._Label696;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label696 = value;
			}
		}

		internal virtual Label Label695
		{
			get
			{
				return this._Label695;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label695 = value;
			}
		}

		internal virtual Label Label693
		{
			get
			{
				return this._Label693;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label693 = value;
			}
		}

		internal virtual Label Label692
		{
			get
			{
				return this._Label692;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label692 = value;
			}
		}

		internal virtual Label Label691
		{
			get
			{
				return this._Label691;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label691 = value;
			}
		}

		internal virtual Label Label689
		{
			get
			{
				return this._Label689;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label689 = value;
			}
		}

		internal virtual Label Label690
		{
			get
			{
				return this._Label690;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label690 = value;
			}
		}

		internal virtual Label Label688
		{
			get
			{
				return this._Label688;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label688 = value;
			}
		}

		internal virtual Label Label683
		{
			get
			{
				return this._Label683;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label683 = value;
			}
		}

		internal virtual Label Label685
		{
			get
			{
				return this._Label685;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label685 = value;
			}
		}

		/// <summary>
		/// Repeated reads of Label628 return the same object until some setter stores a different
		/// reference. The getter never creates or caches a Label of its own.
		/// </summary>
		internal virtual Label Label628
		{
			get
			{
				return this._Label628;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label628 = value;
			}
		}

		internal virtual Label Label684
		{
			get
			{
				return this._Label684;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label684 = value;
			}
		}

		internal virtual Label Label682
		{
			get
			{
				return this._Label682;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label682 = value;
			}
		}

		internal virtual Label Label679
		{
			get
			{
				return this._Label679;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label679 = value;
			}
		}

		internal virtual Label Label678
		{
			get
			{
				return this._Label678;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label678 = value;
			}
		}

		internal virtual Label Label681
		{
			get
			{
				return this._Label681;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label681 = value;
			}
		}

		internal virtual Label Label589
		{
			get
			{
				return this._Label589;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label589 = value;
			}
		}

		internal virtual Label Label680
		{
			get
			{
				return this._Label680;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label680 = value;
			}
		}

		internal virtual Label Label677
		{
			get
			{
				return this._Label677;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label677 = value;
			}
		}

		internal virtual Label Label588
		{
			get
			{
				return this._Label588;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label588 = value;
			}
		}

		internal virtual Label Label676
		{
			get
			{
				return this._Label676;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label676 = value;
			}
		}

		internal virtual Label Label632
		{
			get
			{
				return this._Label632;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label632 = value;
			}
		}

		internal virtual Label Label675
		{
			get
			{
				return this._Label675;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label675 = value;
			}
		}

		internal virtual Label Label629
		{
			// Reading Label629 before its field has been assigned returns null, the default value
			// of a reference field. Callers that run before any assignment therefore get no label
			// and must not dereference the result.
			get
			{
				return this._Label629;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label629 = value;
			}
		}
	}
}
