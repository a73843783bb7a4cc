/*
 * Holds references to many Label controls on the Dialog3 form as internal virtual properties, each
 * a plain get/set pair over a field named after it with a leading underscore. Reads return the
 * stored reference directly and take no lock. Each setter is marked
 * MethodImplOptions.Synchronized, so a write holds the monitor of the Dialog3 instance while it
 * stores the field. All setters on one form therefore share that single monitor and take turns
 * with one another, and with any lock taken on the same form object. None of the properties
 * creates, shows, positions or disposes a Label, or touches the form's Controls collection, so the
 * code that assigns them decides how the labels appear.
 */
namespace RosettaExtra
{
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;
    
    
    public partial class Dialog3 : System.Windows.Forms.Form
    {
        /// <summary>
        /// Internal limits these properties to code in the same assembly. Virtual lets a subclass
        /// of Dialog3 replace the accessors, and a caller holding a Dialog3 reference then reaches
        /// the subclass version rather than the body below.
        /// </summary>
        internal virtual System.Windows.Forms.Label Label1155
        {
            get
            {
                // The getter returns the stored reference as it is, with no lock and no copy of
                // the Label. Reading a reference field is atomic in .NET, so a read that races a
                // setter gets either the old or the new Label, never a mix of the two.
                return _Label1155;
            }
            // Synchronized on an instance accessor makes the runtime enter the monitor of this
            // Dialog3 object before the body runs and leave it on return. This is the same monitor
            // that lock(this) would take, so only the setter is guarded, and only for its one
            // assignment.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // The assignment only swaps the reference. It does not add value to the form's
                // Controls, remove or dispose the Label it replaces, or raise any event, so
                // whoever assigns must also place the control on the form if it should appear.
                _Label1155 = value;
            }
        }
        /// <summary>
        /// Like every property in this class, Label1154 does nothing beyond a field read and a
        /// field write. Overriding it is the only way to attach behaviour such as validation or
        /// logging to a change.
        /// </summary>
        internal virtual System.Windows.Forms.Label Label1154
        {
            get
            {
                // Nothing here creates a Label on demand. Until some code assigns Label1154 this
                // returns null, and a call such as Label1154.Text = "x" at that point throws
                // NullReferenceException.
                return _Label1154;
            }
            // The monitor taken here is reentrant. A thread that already holds the form's lock,
            // for example inside another synchronized setter of the same form, enters again
            // without blocking and releases in step.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // If Label1154 last pointed at a Label that sits in the form's Controls
                // collection, that control stays there and stays visible after this store; only
                // this property stops pointing at it.
                _Label1154 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1153
        {
            get
            {
                return _Label1153;
            }
            // The option applies only to the set accessor it marks, so the matching get accessor
            // stays unlocked. Every setter in this class carries the attribute for itself, and no
            // getter does.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Assigning the reference Label1153 already holds changes nothing and cannot be
                // observed, because the store raises no notification. Code that reacts to label
                // changes has to read the property again itself.
                _Label1153 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1152
        {
            get
            {
                // This read takes no lock, so a sequence such as if (Label1152 == null) Label1152
                // = new Label(); is not atomic. Two threads can both see null and both assign, and
                // the later store is the one that stays.
                return _Label1152;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // The setter performs no check on value. Any object whose type is Label or derives
                // from Label can be stored here, and so can null.
                _Label1152 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1151
        {
            get
            {
                return _Label1151;
            }
            // The synchronized flag belongs to this accessor's own method. An override declared in
            // a subclass runs its own body, and that body is locked only if it carries the same
            // MethodImpl option itself.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1151 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1150
        {
            get
            {
                // The getter never enters the monitor, so reading Label1150 does not wait for a
                // setter that another thread is running on the same form, even while that setter
                // holds the lock.
                return _Label1150;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // The field write cannot throw, and the runtime leaves the monitor when the
                // accessor returns, so this setter holds the lock only for this one statement.
                _Label1150 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1149
        {
            get
            {
                return _Label1149;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1149 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1148
        {
            get
            {
                // A getter call costs no more than a field read. It returns the same reference on
                // every call until a setter replaces it.
                return _Label1148;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1148 = value;
            }
        }
        /// <summary>
        /// Property names do not follow numeric order in this class, and Label1146 comes after
        /// Label1148 here. Declaration order has no effect on how any of these accessors behave, so
        /// members can be moved without changing behaviour.
        /// </summary>
        internal virtual System.Windows.Forms.Label Label1146
        {
            get
            {
                return _Label1146;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1146 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1145
        {
            get
            {
                return _Label1145;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1145 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1144
        {
            get
            {
                return _Label1144;
            }
            // The monitor guards only the field store. The Label itself is still a WinForms
            // control whose members are meant to be used from the thread that created its handle,
            // and holding this lock does not change that rule.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1144 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1143
        {
            get
            {
                return _Label1143;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1143 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1142
        {
            get
            {
                // Returning the field directly means callers share the very Label object the form
                // holds. Setting Label1142.Text through this reference changes that control, with
                // no intermediate copy.
                return _Label1142;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1142 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1141
        {
            get
            {
                return _Label1141;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1141 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1140
        {
            get
            {
                return _Label1140;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1140 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1139
        {
            get
            {
                return _Label1139;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1139 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1138
        {
            get
            {
                return _Label1138;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1138 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1137
        {
            get
            {
                return _Label1137;
            }
            // Entering the monitor has no timeout. If other code holds a lock on this form
            // instance, a call to this setter blocks for as long as that lock is held.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1137 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1136
        {
            get
            {
                return _Label1136;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // The value stored here may be a Label that belongs to another form. The setter
                // does not reparent it, so the control keeps its current parent and position.
                _Label1136 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1135
        {
            get
            {
                return _Label1135;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1135 = value;
            }
        }
        /// <summary>
        /// Label997 sits among the Label11xx properties. No accessor depends on the numbers in the
        /// names, so code must refer to each property by its exact name.
        /// </summary>
        internal virtual System.Windows.Forms.Label Label997
        {
            get
            {
                return _Label997;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label997 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1131
        {
            get
            {
                return _Label1131;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1131 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1132
        {
            get
            {
                return _Label1132;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1132 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1133
        {
            get
            {
                return _Label1133;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1133 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1134
        {
            get
            {
                return _Label1134;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1134 = value;
            }
        }
        /// <summary>
        /// From Label1124 down to Label1068 the names come in ascending runs of seven consecutive
        /// numbers, and each run is declared after the run with higher numbers. Every property in
        /// these runs has the same plain get and synchronized set as those above.
        /// </summary>
        internal virtual System.Windows.Forms.Label Label1124
        {
            get
            {
                return _Label1124;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1124 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1125
        {
            get
            {
                return _Label1125;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1125 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1126
        {
            get
            {
                return _Label1126;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1126 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1127
        {
            get
            {
                return _Label1127;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Storing null here clears the form's reference to Label1127 without removing the
                // control from the form. A later read then returns null even though the control
                // may still be on screen.
                _Label1127 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1128
        {
            get
            {
                return _Label1128;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1128 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1129
        {
            get
            {
                return _Label1129;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1129 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1130
        {
            get
            {
                return _Label1130;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1130 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1117
        {
            get
            {
                // A subclass that overrides only the getter of Label1117 keeps this setter
                // unchanged. Writes still lock the form, while reads follow the subclass's code.
                return _Label1117;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1117 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1118
        {
            get
            {
                return _Label1118;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1118 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1119
        {
            get
            {
                return _Label1119;
            }
            // The lock is taken on the form object itself. Any code that has a reference to this
            // Dialog3 and locks on it competes with this setter for the same monitor.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1119 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1120
        {
            get
            {
                return _Label1120;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1120 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1121
        {
            get
            {
                return _Label1121;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1121 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1122
        {
            get
            {
                return _Label1122;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1122 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1123
        {
            get
            {
                return _Label1123;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1123 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1110
        {
            get
            {
                return _Label1110;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // For example, thread A runs form.Label1110 = a while thread B runs form.Label1111
                // = b. One store completes first and the other waits for it. Afterwards Label1110
                // returns a and Label1111 returns b, whichever thread ran first.
                _Label1110 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1111
        {
            get
            {
                return _Label1111;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1111 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1112
        {
            get
            {
                return _Label1112;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1112 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1113
        {
            get
            {
                return _Label1113;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1113 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1114
        {
            get
            {
                return _Label1114;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1114 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1115
        {
            get
            {
                return _Label1115;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1115 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1116
        {
            get
            {
                return _Label1116;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1116 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1103
        {
            get
            {
                return _Label1103;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1103 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1104
        {
            get
            {
                return _Label1104;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1104 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1105
        {
            get
            {
                return _Label1105;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1105 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1106
        {
            get
            {
                return _Label1106;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // The setter copies no state, such as Text or Location, from the old Label to the
                // new one. After the store the property exposes the new object exactly as the
                // caller built it.
                _Label1106 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1107
        {
            get
            {
                return _Label1107;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1107 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1108
        {
            get
            {
                return _Label1108;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1108 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1109
        {
            get
            {
                return _Label1109;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1109 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1096
        {
            get
            {
                // The getter has no side effects, so reading Label1096 any number of times, from
                // any thread, leaves the form unchanged.
                return _Label1096;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1096 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1097
        {
            get
            {
                return _Label1097;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1097 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1098
        {
            get
            {
                return _Label1098;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1098 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1099
        {
            get
            {
                return _Label1099;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1099 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1100
        {
            get
            {
                return _Label1100;
            }
            // Every write enters and leaves the monitor. Setting many of these properties in a row
            // takes and releases the form's lock once per property, not once for the whole batch.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1100 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1101
        {
            get
            {
                return _Label1101;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1101 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1102
        {
            get
            {
                return _Label1102;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1102 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1089
        {
            get
            {
                return _Label1089;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // After the store, reading Label1089 returns value. The property keeps no record
                // of the Label it held before, so that object can be reached only through other
                // references to it.
                _Label1089 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1090
        {
            get
            {
                return _Label1090;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1090 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1091
        {
            get
            {
                return _Label1091;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1091 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1092
        {
            get
            {
                return _Label1092;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1092 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1093
        {
            get
            {
                return _Label1093;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1093 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1094
        {
            get
            {
                return _Label1094;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1094 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1095
        {
            get
            {
                return _Label1095;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1095 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1082
        {
            get
            {
                return _Label1082;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1082 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1083
        {
            get
            {
                return _Label1083;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1083 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1084
        {
            get
            {
                return _Label1084;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1084 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1085
        {
            get
            {
                return _Label1085;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1085 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1086
        {
            get
            {
                return _Label1086;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1086 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1087
        {
            get
            {
                return _Label1087;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1087 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1088
        {
            get
            {
                return _Label1088;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1088 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1075
        {
            get
            {
                // Comparing Label1075 with another label property using == compares references.
                // The result is true only when both properties hold the very same Label object.
                return _Label1075;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1075 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1076
        {
            get
            {
                return _Label1076;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1076 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1077
        {
            get
            {
                return _Label1077;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1077 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1078
        {
            get
            {
                return _Label1078;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1078 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1079
        {
            get
            {
                return _Label1079;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1079 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1080
        {
            get
            {
                return _Label1080;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1080 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1081
        {
            get
            {
                return _Label1081;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1081 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1068
        {
            get
            {
                return _Label1068;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1068 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1069
        {
            get
            {
                return _Label1069;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // For example, with two forms f and g, f.Label1069 = a on one thread and
                // g.Label1069 = b on another do not wait for each other, because each form has its
                // own monitor. Afterwards f.Label1069 is a and g.Label1069 is b.
                _Label1069 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1070
        {
            get
            {
                return _Label1070;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1070 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1071
        {
            get
            {
                return _Label1071;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1071 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1072
        {
            get
            {
                return _Label1072;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1072 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1073
        {
            get
            {
                return _Label1073;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1073 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1074
        {
            get
            {
                return _Label1074;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1074 = value;
            }
        }
        /// <summary>
        /// Label1067 stands alone, and Label1063 to Label1066 form a run of four, before the runs
        /// of seven resume at Label1056. All of them are declared exactly like their neighbours.
        /// </summary>
        internal virtual System.Windows.Forms.Label Label1067
        {
            get
            {
                return _Label1067;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1067 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1063
        {
            get
            {
                return _Label1063;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1063 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1064
        {
            get
            {
                return _Label1064;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1064 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1065
        {
            get
            {
                return _Label1065;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1065 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1066
        {
            get
            {
                return _Label1066;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1066 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1056
        {
            get
            {
                return _Label1056;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1056 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1057
        {
            get
            {
                return _Label1057;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1057 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1058
        {
            get
            {
                return _Label1058;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1058 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1059
        {
            get
            {
                return _Label1059;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Assigning one property from another, as in Label1059 = Label1058, makes both
                // names refer to one Label object, so later edits through either name affect the
                // same control.
                _Label1059 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1060
        {
            get
            {
                return _Label1060;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1060 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1061
        {
            get
            {
                return _Label1061;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1061 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1062
        {
            get
            {
                return _Label1062;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1062 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1049
        {
            get
            {
                return _Label1049;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // The setter checks no state of the form. It writes the field the same way whether
                // the form is open, hidden, closed or disposed.
                _Label1049 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1050
        {
            get
            {
                return _Label1050;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1050 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1051
        {
            get
            {
                return _Label1051;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1051 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1052
        {
            get
            {
                return _Label1052;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1052 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1053
        {
            get
            {
                return _Label1053;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1053 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1054
        {
            get
            {
                return _Label1054;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1054 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1055
        {
            get
            {
                return _Label1055;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1055 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1042
        {
            get
            {
                // Reading Label1042 after the form is disposed still returns whatever reference
                // was stored. The getter checks neither the form's nor the Label's IsDisposed
                // state.
                return _Label1042;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1042 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1043
        {
            get
            {
                return _Label1043;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1043 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1044
        {
            get
            {
                return _Label1044;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1044 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1045
        {
            get
            {
                return _Label1045;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1045 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1046
        {
            get
            {
                return _Label1046;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1046 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1047
        {
            get
            {
                return _Label1047;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1047 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label1048
        {
            get
            {
                return _Label1048;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Label1048 is the last property in this class. Like the rest, its setter finishes
                // with a single field store under the form's lock, and leaves all layout and
                // display of the control to the code that supplies value.
                _Label1048 = value;
            }
        }
    }
}
