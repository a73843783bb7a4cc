/*
 * Wraps this dialog's controls in properties and handles its load, tooltip and mouse-enter events.
 * Each Label property only stores or returns its backing field. The ContextMenuStrip1 and
 * ToolStripMenuItemCopy setters also move their event handlers from the old control to the new
 * one. Dialog3_Load first checks the command line unless TEST_MODE is set, then sets the paint
 * styles, copies Label1's font into ToolTipFont and hooks ToolTip1's Popup and Draw events.
 * ToolTip1_Popup sizes each tooltip and ToolTip1_Draw paints it, using ToolTipFont's name at a
 * fixed 45-point size and the tooltipColor value that TableLayoutPanelSeisuu_MouseEnter sets.
 */
using System;
using System.ComponentModel;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace RosettaExtra
{
    public partial class Dialog3 : Form
    {
        /// <summary>
        /// Each Label property follows the same pattern: the getter returns the backing field and
        /// the setter only stores the new reference. No event handler is attached or detached, so
        /// replacing a label changes nothing but the field.
        /// </summary>
        internal virtual Label Label2850
        {
            // The getter takes no lock, so a read can run while another thread is in a setter.
            // Reading a reference is atomic in .NET, so the caller gets either the old label or
            // the new one, never a torn value.
            get
            {
                return _Label2850;
            }

            // MethodImplOptions.Synchronized on an instance accessor locks the whole Dialog3
            // instance during the call. Every synchronized setter in this class therefore shares
            // one lock, so two threads setting different labels still run one after the other.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Only the reference is stored. The setter does not add the new label to the
                // form's Controls collection and does not dispose the label it replaces.
                _Label2850 = value;
            }
        }
        internal virtual Label Label2849
        {
            get
            {
                return _Label2849;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2849 = value;
            }
        }
        internal virtual Label Label2848
        {
            get
            {
                return _Label2848;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2848 = value;
            }
        }
        internal virtual Label Label2847
        {
            get
            {
                return _Label2847;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2847 = value;
            }
        }
        internal virtual Label Label2846
        {
            get
            {
                return _Label2846;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2846 = value;
            }
        }
        internal virtual Label Label2845
        {
            get
            {
                return _Label2845;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2845 = value;
            }
        }
        internal virtual Label Label2844
        {
            get
            {
                return _Label2844;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2844 = value;
            }
        }
        internal virtual Label Label2843
        {
            get
            {
                return _Label2843;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2843 = value;
            }
        }
        internal virtual Label Label2842
        {
            get
            {
                return _Label2842;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2842 = value;
            }
        }
        internal virtual Label Label2841
        {
            get
            {
                return _Label2841;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2841 = value;
            }
        }
        internal virtual Label Label2840
        {
            get
            {
                return _Label2840;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2840 = value;
            }
        }
        internal virtual Label Label2839
        {
            get
            {
                return _Label2839;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2839 = value;
            }
        }
        internal virtual Label Label2838
        {
            get
            {
                return _Label2838;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2838 = value;
            }
        }
        internal virtual Label Label2837
        {
            get
            {
                return _Label2837;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2837 = value;
            }
        }
        internal virtual Label Label2836
        {
            get
            {
                return _Label2836;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2836 = value;
            }
        }
        internal virtual Label Label2835
        {
            get
            {
                return _Label2835;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2835 = value;
            }
        }
        internal virtual Label Label2834
        {
            get
            {
                return _Label2834;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2834 = value;
            }
        }
        internal virtual Label Label2833
        {
            get
            {
                return _Label2833;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2833 = value;
            }
        }
        internal virtual Label Label2832
        {
            get
            {
                return _Label2832;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2832 = value;
            }
        }
        internal virtual Label Label2831
        {
            get
            {
                return _Label2831;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2831 = value;
            }
        }
        internal virtual Label Label2830
        {
            get
            {
                return _Label2830;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2830 = value;
            }
        }
        internal virtual Label Label2829
        {
            get
            {
                return _Label2829;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2829 = value;
            }
        }
        internal virtual Label Label2828
        {
            get
            {
                return _Label2828;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2828 = value;
            }
        }
        internal virtual Label Label2827
        {
            get
            {
                return _Label2827;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2827 = value;
            }
        }
        internal virtual Label Label2826
        {
            get
            {
                return _Label2826;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2826 = value;
            }
        }
        internal virtual Label Label2825
        {
            get
            {
                return _Label2825;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2825 = value;
            }
        }
        internal virtual Label Label2824
        {
            get
            {
                return _Label2824;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2824 = value;
            }
        }
        internal virtual Label Label2823
        {
            get
            {
                return _Label2823;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2823 = value;
            }
        }
        internal virtual Label Label2822
        {
            get
            {
                return _Label2822;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2822 = value;
            }
        }
        internal virtual Label Label2821
        {
            get
            {
                return _Label2821;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2821 = value;
            }
        }
        internal virtual Label Label2820
        {
            get
            {
                return _Label2820;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2820 = value;
            }
        }
        internal virtual Label Label2819
        {
            get
            {
                return _Label2819;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2819 = value;
            }
        }
        internal virtual Label Label2818
        {
            get
            {
                return _Label2818;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2818 = value;
            }
        }
        internal virtual Label Label2817
        {
            get
            {
                return _Label2817;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2817 = value;
            }
        }
        internal virtual Label Label2816
        {
            get
            {
                return _Label2816;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2816 = value;
            }
        }
        internal virtual Label Label2815
        {
            get
            {
                return _Label2815;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2815 = value;
            }
        }
        internal virtual Label Label2814
        {
            get
            {
                return _Label2814;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2814 = value;
            }
        }
        /// <summary>
        /// Properties for the labels numbered 2868 to 2877 start here, after the run from 2850 down
        /// to 2814. Each one still returns and stores only its own field.
        /// </summary>
        internal virtual Label Label2877
        {
            get
            {
                return _Label2877;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2877 = value;
            }
        }
        internal virtual Label Label2876
        {
            get
            {
                return _Label2876;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2876 = value;
            }
        }
        internal virtual Label Label2875
        {
            get
            {
                return _Label2875;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2875 = value;
            }
        }
        internal virtual Label Label2874
        {
            get
            {
                return _Label2874;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2874 = value;
            }
        }
        internal virtual Label Label2873
        {
            get
            {
                return _Label2873;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2873 = value;
            }
        }
        internal virtual Label Label2872
        {
            get
            {
                return _Label2872;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2872 = value;
            }
        }
        internal virtual Label Label2871
        {
            get
            {
                return _Label2871;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2871 = value;
            }
        }
        internal virtual Label Label2870
        {
            get
            {
                return _Label2870;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2870 = value;
            }
        }
        internal virtual Label Label2869
        {
            get
            {
                return _Label2869;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2869 = value;
            }
        }
        internal virtual Label Label2868
        {
            get
            {
                return _Label2868;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2868 = value;
            }
        }
        /// <summary>
        /// Same unsynchronized get and synchronized set as the labels above, for the block numbered
        /// 2889 down to 2878.
        /// </summary>
        internal virtual Label Label2889
        {
            get
            {
                return _Label2889;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2889 = value;
            }
        }
        internal virtual Label Label2888
        {
            get
            {
                return _Label2888;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2888 = value;
            }
        }
        internal virtual Label Label2887
        {
            get
            {
                return _Label2887;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2887 = value;
            }
        }
        internal virtual Label Label2886
        {
            get
            {
                return _Label2886;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2886 = value;
            }
        }
        internal virtual Label Label2885
        {
            get
            {
                return _Label2885;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2885 = value;
            }
        }
        internal virtual Label Label2884
        {
            get
            {
                return _Label2884;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2884 = value;
            }
        }
        internal virtual Label Label2883
        {
            get
            {
                return _Label2883;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2883 = value;
            }
        }
        internal virtual Label Label2882
        {
            get
            {
                return _Label2882;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2882 = value;
            }
        }
        internal virtual Label Label2881
        {
            get
            {
                return _Label2881;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2881 = value;
            }
        }
        internal virtual Label Label2880
        {
            get
            {
                return _Label2880;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2880 = value;
            }
        }
        internal virtual Label Label2879
        {
            get
            {
                return _Label2879;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2879 = value;
            }
        }
        internal virtual Label Label2878
        {
            get
            {
                return _Label2878;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2878 = value;
            }
        }
        /// <summary>
        /// Last plain Label group before the context menu. The next two properties differ because
        /// their setters also wire event handlers.
        /// </summary>
        internal virtual Label Label2892
        {
            get
            {
                return _Label2892;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2892 = value;
            }
        }
        internal virtual Label Label2891
        {
            get
            {
                return _Label2891;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2891 = value;
            }
        }
        internal virtual Label Label2890
        {
            get
            {
                return _Label2890;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2890 = value;
            }
        }
        /// <summary>
        /// The context menu property keeps ContextMenuStrip1_Opening and
        /// ContextMenuStrip1_PreviewKeyDown attached to whichever strip is currently stored.
        /// </summary>
        internal virtual ContextMenuStrip ContextMenuStrip1
        {
            get
            {
                return _ContextMenuStrip1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The delegates are created on each call. Removing one still works, because
                // delegate equality compares the target object and the method, not the delegate
                // instance.
                CancelEventHandler value1 = ContextMenuStrip1_Opening;
                PreviewKeyDownEventHandler value2 = ContextMenuStrip1_PreviewKeyDown;
                // The handlers are detached from the old strip before the field is overwritten.
                // Skipping this would leave the old strip calling this form's handlers. Assigning
                // the same strip twice keeps one subscription per event, because the second call
                // first removes the handler and then adds it back.
                if (_ContextMenuStrip1 != null)
                {
                    _ContextMenuStrip1.Opening -= value1;
                    _ContextMenuStrip1.PreviewKeyDown -= value2;
                }

                _ContextMenuStrip1 = value;
                // Assigning null detaches the handlers and leaves the field null. Nothing is
                // attached until a non-null strip is set.
                if (_ContextMenuStrip1 != null)
                {
                    _ContextMenuStrip1.Opening += value1;
                    _ContextMenuStrip1.PreviewKeyDown += value2;
                }
            }
        }

        /// <summary>
        /// Same detach-then-attach pattern as ContextMenuStrip1, for the single Click event.
        /// ToolStripMenuItemCopy_Click runs only for the menu item currently stored.
        /// </summary>
        internal virtual ToolStripMenuItem ToolStripMenuItemCopy
        {
            get
            {
                return _ToolStripMenuItemCopy;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value1 = ToolStripMenuItemCopy_Click;
                // A null old value is skipped, so the first assignment only attaches.
                if (_ToolStripMenuItemCopy != null)
                {
                    _ToolStripMenuItemCopy.Click -= value1;
                }

                _ToolStripMenuItemCopy = value;
                // Setting null removes the Click handler without attaching a new one.
                if (_ToolStripMenuItemCopy != null)
                {
                    _ToolStripMenuItemCopy.Click += value1;
                }
            }
        }

        /// <summary>
        /// From here on the properties are plain Label wrappers again, with no event wiring.
        /// </summary>
        internal virtual Label Label2900
        {
            get
            {
                return _Label2900;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2900 = value;
            }
        }
        internal virtual Label Label2899
        {
            get
            {
                return _Label2899;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2899 = value;
            }
        }
        internal virtual Label Label2898
        {
            get
            {
                return _Label2898;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2898 = value;
            }
        }
        internal virtual Label Label2897
        {
            get
            {
                return _Label2897;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2897 = value;
            }
        }
        internal virtual Label Label2896
        {
            get
            {
                return _Label2896;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2896 = value;
            }
        }
        internal virtual Label Label2895
        {
            get
            {
                return _Label2895;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2895 = value;
            }
        }
        internal virtual Label Label2894
        {
            get
            {
                return _Label2894;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2894 = value;
            }
        }
        internal virtual Label Label2893
        {
            get
            {
                return _Label2893;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2893 = value;
            }
        }
        /// <summary>
        /// Another block of plain Label wrappers, for the labels numbered 2912 down to 2901.
        /// </summary>
        internal virtual Label Label2912
        {
            get
            {
                return _Label2912;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2912 = value;
            }
        }
        internal virtual Label Label2911
        {
            get
            {
                return _Label2911;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2911 = value;
            }
        }
        internal virtual Label Label2910
        {
            get
            {
                return _Label2910;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2910 = value;
            }
        }
        internal virtual Label Label2909
        {
            get
            {
                return _Label2909;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2909 = value;
            }
        }
        internal virtual Label Label2908
        {
            get
            {
                return _Label2908;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2908 = value;
            }
        }
        internal virtual Label Label2907
        {
            get
            {
                return _Label2907;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2907 = value;
            }
        }
        internal virtual Label Label2906
        {
            get
            {
                return _Label2906;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2906 = value;
            }
        }
        internal virtual Label Label2905
        {
            get
            {
                return _Label2905;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2905 = value;
            }
        }
        internal virtual Label Label2904
        {
            get
            {
                return _Label2904;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2904 = value;
            }
        }
        internal virtual Label Label2903
        {
            get
            {
                return _Label2903;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2903 = value;
            }
        }
        internal virtual Label Label2902
        {
            get
            {
                return _Label2902;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2902 = value;
            }
        }
        internal virtual Label Label2901
        {
            get
            {
                return _Label2901;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2901 = value;
            }
        }
        /// <summary>
        /// Plain Label wrappers for the labels numbered 2922 down to 2913.
        /// </summary>
        internal virtual Label Label2922
        {
            get
            {
                return _Label2922;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2922 = value;
            }
        }
        internal virtual Label Label2921
        {
            get
            {
                return _Label2921;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2921 = value;
            }
        }
        internal virtual Label Label2920
        {
            get
            {
                return _Label2920;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2920 = value;
            }
        }
        internal virtual Label Label2919
        {
            get
            {
                return _Label2919;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2919 = value;
            }
        }
        internal virtual Label Label2918
        {
            get
            {
                return _Label2918;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2918 = value;
            }
        }
        internal virtual Label Label2917
        {
            get
            {
                return _Label2917;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2917 = value;
            }
        }
        internal virtual Label Label2916
        {
            get
            {
                return _Label2916;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2916 = value;
            }
        }
        internal virtual Label Label2915
        {
            get
            {
                return _Label2915;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2915 = value;
            }
        }
        internal virtual Label Label2914
        {
            get
            {
                return _Label2914;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2914 = value;
            }
        }

        /// <summary>
        /// Last Label wrapper in this part of the class. It has the same synchronized setter and
        /// does no event wiring.
        /// </summary>
        internal virtual Label Label2913
        {
            get
            {
                return _Label2913;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2913 = value;
            }
        }

        /// <summary>
        /// Runs when the form loads. It returns early after closing the form if the command line
        /// check fails; otherwise it sets the painting styles and tooltip hooks that the handlers
        /// below rely on.
        /// </summary>
        private void Dialog3_Load(System.Object sender, EventArgs e)
        {

            // When TEST_MODE is true the command line is not checked at all, so the form can be
            // started directly.
            if (!TEST_MODE)
            {
                // Element 0 of GetCommandLineArgs is the program itself, so the first real
                // argument is at index 1.
                string[] cmds = Environment.GetCommandLineArgs();
                // A length of 1 means no arguments were given. Checking this first keeps cmds[1]
                // from throwing IndexOutOfRangeException.
                if (cmds.Length == 1)
                {
                    // Shows an error message box with OK and the error icon, then shuts the form
                    // and the application down.
                    MessageBox.Show("利用条件が満たされていません。" + "\r\n当処理は利用できません。", "コマンドエラー", MessageBoxButtons.OK, MessageBoxIcon.Error);
                    // The form is hidden, closed and disposed, and Application.Exit is called. The
                    // return that follows stops the style and tooltip setup from running on a form
                    // that is being torn down.
                    this.Visible = false;
                    this.Close();
                    this.Dispose();
                    Application.Exit();   //終了  
                    return;
                }
                // Only the first argument is checked; any further arguments are ignored.
                string cmd = cmds[1];
                // The == comparison is ordinal and case-sensitive, so "RosettaExtra" passes but
                // "rosettaextra" or "RosettaExtra " (with a trailing space) fails and takes the
                // same exit path as having no argument.
                if ((cmd == "RosettaExtra") == false)
                {
                    // Same error box and shutdown sequence as the no-argument case.
                    MessageBox.Show("利用条件が満たされていません。" + "\r\n当処理は利用できません。", "コマンドエラー", MessageBoxButtons.OK, MessageBoxIcon.Error);
                    this.Visible = false;
                    this.Close();
                    this.Dispose();
                    Application.Exit();   //終了  
                    return;
                }
            }

            // SetStyle changes how the form itself paints. Child controls keep their own styles.
            this.SetStyle(ControlStyles.ResizeRedraw, true);   //コントロールの外観がサイズ変更時に再描画されるようにする
            this.SetStyle(ControlStyles.DoubleBuffer, true);   //ちらつきが減る
            // UserPaint is set together with AllPaintingInWmPaint, because that style only takes
            // effect when the control paints itself.
            this.SetStyle(ControlStyles.UserPaint, true);
            this.SetStyle(ControlStyles.AllPaintingInWmPaint, true);   //WM_ERASEBACKGROUNDを無視する

            // Only the font's Name is used later. ToolTip1_Popup and ToolTip1_Draw each build a
            // new font from that name at a fixed 45 points, so Label1's size and style do not
            // carry over.
            ToolTipFont = Label1.Font;

            // The handlers are attached here rather than at construction, so ToolTipFont is
            // already set before either one can run. If Load returns early above, the handlers are
            // never attached.
            ToolTip1.Popup += ToolTip1_Popup;
            ToolTip1.Draw += ToolTip1_Draw;
        }

        /// <summary>
        /// Sets the size of the tooltip box before it appears. It measures the text with the same
        /// font and format flags that ToolTip1_Draw uses. If the font size or flags change in one
        /// handler, they must change in the other, or the text will no longer fit the box.
        /// </summary>
        private void ToolTip1_Popup(object sender, System.Windows.Forms.PopupEventArgs e)
        {
            // Declared up front and assigned below. The font and the Graphics are disposed at the
            // end of the method.
            System.Drawing.Size sz;
            System.Drawing.Font ft;
            System.Drawing.FontStyle fontStyle;

            //サイズを決めるためのフォントの大きさ
            int fontSize = 45;

            //ツールチップの描画に使用するフォントを作成する
            fontStyle = System.Drawing.FontStyle.Regular;
            // A new font is built on every popup from ToolTipFont's family name and the 45-point
            // size, then disposed at the end of this method.
            ft = new System.Drawing.Font(this.ToolTipFont.Name, fontSize, fontStyle);
            //全部の文字列を描画した時の大きさを制限しない
            sz = new System.Drawing.Size(0, 0);
            //ツールチップを表示する位置を決めるために
            //ツールチップの親であるフォームのGraphicsを作成する
            System.Drawing.Graphics g = this.CreateGraphics();

            //文字列を描画する時のTextFormatFlagsを設定する
            //文字列を中央揃えにする
            System.Drawing.StringFormat sf = new System.Drawing.StringFormat();
            // Centering matches the alignment used in ToolTip1_Draw. It does not change the
            // measured size, only where the text sits in the box.
            sf.Alignment = System.Drawing.StringAlignment.Center;
            sf.LineAlignment = System.Drawing.StringAlignment.Center;
            //テキスト中の「&」が「_」に置き換わらないようにする
            sf.HotkeyPrefix = System.Drawing.Text.HotkeyPrefix.None;
            // NoWrap combined with the zero-size layout area means the width is measured for
            // unwrapped text, so long tooltips grow wider instead of taller.
            sf.FormatFlags = System.Drawing.StringFormatFlags.NoWrap;

            //フォントを指定した時、文字列描画に必要なサイズを計測する
            System.Drawing.SizeF size = g.MeasureString(ToolTip1.GetToolTip(e.AssociatedControl), ft, sz, sf);
            // Adds 20 pixels of padding in each direction. For example, a measured 300.4 x 68.2
            // becomes 320.4 x 88.2, and ToSize truncates that to 320 x 88.
            size.Width += 20;
            size.Height += 20;

            //ToolTipSizeに描画に必要なサイズをセットする
            e.ToolTipSize = size.ToSize();

            //リソースを解放する
            ft.Dispose();
            // A Graphics object from CreateGraphics holds a device context, so it is released here
            // once the measurement is done.
            g.Dispose();
            // The StringFormat was only needed for the measurement and is disposed with the other
            // drawing objects.
            sf.Dispose();
        }

        /// <summary>
        /// Paints the tooltip: background first, then a one-pixel black border, then the centered
        /// text.
        /// </summary>
        private void ToolTip1_Draw(object sender, System.Windows.Forms.DrawToolTipEventArgs e)
        {
            // The local variable hides the form's ToolTip1 member and refers to whichever tooltip
            // raised the event. The cast throws if this handler is attached to an object that is
            // not a ToolTip.
            System.Windows.Forms.ToolTip ToolTip1 = (System.Windows.Forms.ToolTip)sender;
            // tooltipColor is a form field that TableLayoutPanelSeisuu_MouseEnter sets. It is
            // copied to the tooltip's BackColor before the background is drawn.
            ToolTip1.BackColor = tooltipColor;

            System.Drawing.Font ft;
            //フォントの大きさ
            int fontSize = 45;

            // Same family name and 45-point size as in ToolTip1_Popup, so the text fits the box
            // that was measured there.
            ft = new System.Drawing.Font(this.ToolTipFont.Name, fontSize, System.Drawing.FontStyle.Regular);

            //ツールチップの背景を描画する
            e.DrawBackground();
            //文字列を描画する時のFormatFlagsを設定する
            //文字列を中央揃えにする
            System.Drawing.StringFormat sf = new System.Drawing.StringFormat();
            // The alignment, hotkey and NoWrap settings repeat those in ToolTip1_Popup, so the
            // text lays out the way it was measured.
            sf.Alignment = System.Drawing.StringAlignment.Center;
            sf.LineAlignment = System.Drawing.StringAlignment.Center;
            //テキスト中の「&」が「_」に置き換わらないようにする
            sf.HotkeyPrefix = System.Drawing.Text.HotkeyPrefix.None;
            // NoWrap keeps the text on the single line whose width ToolTip1_Popup measured.
            sf.FormatFlags = System.Drawing.StringFormatFlags.NoWrap;

            //境界線を描画する
            e.Graphics.DrawRectangle(System.Drawing.Pens.Black, 0, 0, e.Bounds.Width - 1, e.Bounds.Height - 1);

            //ツールチップの文字列を描画する
            e.Graphics.DrawString(e.ToolTipText, ft, System.Drawing.SystemBrushes.ActiveCaptionText, e.Bounds, sf);
        }

        /// <summary>
        /// When the mouse enters, this handler moves keyboard focus to Panel3 and sets the color
        /// that ToolTip1_Draw later applies as the tooltip's BackColor.
        /// </summary>
        private void TableLayoutPanelSeisuu_MouseEnter(object sender, EventArgs e)
        {
            Panel3.Focus();
            // KnownColor.Info is the system color for tooltip backgrounds, so it follows the
            // user's theme rather than a fixed color value.
            tooltipColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.Info);
        }
    }
}
