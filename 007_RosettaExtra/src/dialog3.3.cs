/*
 * Exposes the dialog's Label controls as internal, virtual properties, each reading and writing
 * one field that has the same name with a leading underscore. Every getter returns its field
 * directly, with no lock, check or side effect. Every setter is marked
 * MethodImplOptions.Synchronized, so it stores the new reference while holding the monitor of this
 * form instance, and because all setters share that one monitor, writes to different labels on the
 * same dialog run one after another. Nothing here creates, positions, adds to Controls or disposes
 * a label; the properties only hold references.
 */
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace RosettaExtra
{
    public partial class Dialog3 : Form
    {
        /// <summary>
        /// Reads and writes _Label2050; because the property is virtual, a derived dialog's
        /// override runs whenever code goes through the property rather than the field.
        /// </summary>
        internal virtual Label Label2050
        {
            get
            {
                // Returns the stored reference as is, which is null until something assigns the
                // property or the field.
                return this._Label2050;
            }

            // Synchronized on an instance accessor locks on this form object, so at most one
            // setter of this dialog runs at any moment.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Only the reference changes: the label held before is neither removed from
                // Controls nor disposed here.
                this._Label2050 = value;
            }
        }
        /// <summary>
        /// Internal keeps Label2049 reachable from any code in the same assembly but not from
        /// outside it.
        /// </summary>
        internal virtual Label Label2049
        {
            get
            {
                // The read takes no lock, so a getter running beside a setter returns either the
                // old or the new reference, since reference writes are atomic.
                return this._Label2049;
            }

            // Example: if one thread sets Label2049 while another sets Label2197 on the same
            // dialog, the second waits until the first assignment finishes.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label2049 = value;
            }
        }
        /// <summary>
        /// Label2048 accepts null: after assigning null, the getter returns null, so callers
        /// reading it must handle that case.
        /// </summary>
        internal virtual Label Label2048
        {
            get
            {
                return this._Label2048;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Assigning the label already stored just writes the same reference again and
                // changes nothing visible.
                this._Label2048 = value;
            }
        }
        /// <summary>
        /// An override of Label2047's setter that skips the base setter leaves _Label2047
        /// unchanged, so the base getter keeps returning the older label.
        /// </summary>
        internal virtual Label Label2047
        {
            get
            {
                // No disposal check is made; a label disposed elsewhere is still returned until
                // the field is reassigned.
                return this._Label2047;
            }

            // The monitor is held only for the one assignment below, so the time another setter
            // waits is very short.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label2047 = value;
            }
        }
        /// <summary>
        /// Label2046 follows the same pattern; the lock on the setter does not make touching the
        /// label's own members from another thread permitted, as Windows Forms controls belong to
        /// the thread that created them.
        /// </summary>
        internal virtual Label Label2046
        {
            get
            {
                return this._Label2046;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Monitor locks are reentrant, so a thread already holding this form's monitor can
                // call this setter without blocking itself.
                this._Label2046 = value;
            }
        }
        /// <summary>
        /// Label2045: code elsewhere that locks on the form instance itself contends with this
        /// setter, because both use the same monitor.
        /// </summary>
        internal virtual Label Label2045
        {
            get
            {
                // Code that reads _Label2045 directly gets the same value as this getter unless a
                // derived class overrides it.
                return this._Label2045;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores value into _Label2045; no event handlers are attached or detached as part
                // of the assignment.
                this._Label2045 = value;
            }
        }
        /// <summary>
        /// Label2044 has no validation; any Label reference, including one already shown on another
        /// form, is stored without complaint.
        /// </summary>
        internal virtual Label Label2044
        {
            get
            {
                return this._Label2044;
            }

            // The attribute applies to the set accessor only; the getter above remains unlocked.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label2044 = value;
            }
        }
        /// <summary>
        /// Label2043 exposes _Label2043 with identical read and write rules to its neighbours.
        /// </summary>
        internal virtual Label Label2043
        {
            get
            {
                return this._Label2043;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Replacing the label here leaves the old instance wherever it was placed; its
                // position and parent are untouched by this line.
                this._Label2043 = value;
            }
        }
        /// <summary>
        /// Label2042: virtual dispatch means a subclass could return a different label from the
        /// getter than the one held in _Label2042.
        /// </summary>
        internal virtual Label Label2042
        {
            get
            {
                // Returns null when nothing has been assigned yet, since a reference field starts
                // out as null.
                return this._Label2042;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label2042 = value;
            }
        }
        /// <summary>
        /// Label2041 works like the others: one field, one unlocked read, one locked write.
        /// </summary>
        internal virtual Label Label2041
        {
            get
            {
                return this._Label2041;
            }

            // Serialises this write with every other label setter on the same dialog instance, not
            // only with writers of Label2041.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label2041 = value;
            }
        }
        /// <summary>
        /// For Label2040, the setter never reads the previous value, so the order of two competing
        /// writes decides which label remains stored.
        /// </summary>
        internal virtual Label Label2040
        {
            get
            {
                // Hands back _Label2040 with no copy; callers receive the same Label object the
                // field points to.
                return this._Label2040;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label2040 = value;
            }
        }
        /// <summary>
        /// Label2039 is internal, so tests or helpers in this assembly can swap the label without
        /// reflection.
        /// </summary>
        internal virtual Label Label2039
        {
            get
            {
                return this._Label2039;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The assignment does not refresh or repaint anything; only the field is updated.
                this._Label2039 = value;
            }
        }
        /// <summary>
        /// Label2038: a thread reading while another writes sees one full reference or the other,
        /// never a mixed value.
        /// </summary>
        internal virtual Label Label2038
        {
            get
            {
                return this._Label2038;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2038; assigning null clears the reference without touching the
                // label that was stored before.
                this._Label2038 = value;
            }
        }
        /// <summary>
        /// Label2037 keeps the same contract, so code relying on one label property can rely on the
        /// same rules for this one.
        /// </summary>
        internal virtual Label Label2037
        {
            get
            {
                return this._Label2037;
            }

            // The lock object is this form, not a private object, so it is shared with any code
            // that synchronises on the dialog.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label2037 = value;
            }
        }
        /// <summary>
        /// Label2036: overriding only the getter in a subclass leaves the setter still writing
        /// _Label2036 under the base lock.
        /// </summary>
        internal virtual Label Label2036
        {
            get
            {
                return this._Label2036;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // A single reference assignment; no exception can arise from it for any value,
                // null included.
                this._Label2036 = value;
            }
        }
        /// <summary>
        /// Label2035 holds a plain reference; the property does not keep the label alive any longer
        /// than the form instance itself.
        /// </summary>
        internal virtual Label Label2035
        {
            get
            {
                // Unlocked read of _Label2035, so reads never wait behind a setter running on
                // another thread.
                return this._Label2035;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label2035 = value;
            }
        }
        /// <summary>
        /// Label2034 follows the same read and write rules as every property in this list.
        /// </summary>
        internal virtual Label Label2034
        {
            get
            {
                return this._Label2034;
            }

            // Calls to this setter from two threads run in sequence; the one that enters last
            // decides the stored label.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label2034 = value;
            }
        }
        /// <summary>
        /// Label2033: since the getter performs no work, reading it repeatedly costs only the
        /// virtual call and field load.
        /// </summary>
        internal virtual Label Label2033
        {
            get
            {
                return this._Label2033;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Overwrites _Label2033 without comparing old and new values.
                this._Label2033 = value;
            }
        }
        /// <summary>
        /// Label2032 can be set before or after the form is shown; the property itself places no
        /// requirement on when.
        /// </summary>
        internal virtual Label Label2032
        {
            get
            {
                return this._Label2032;
            }

            // Holding the form's monitor here blocks other setters only, because the getters never
            // try to acquire it.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label2032 = value;
            }
        }
        /// <summary>
        /// Label2031 may return a label from a derived class override instead of _Label2031,
        /// depending on the runtime type of the form.
        /// </summary>
        internal virtual Label Label2031
        {
            get
            {
                return this._Label2031;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Example: setting Label2031 to a label x and then reading it on the same thread
                // returns x.
                this._Label2031 = value;
            }
        }
        /// <summary>
        /// Label2030 behaves identically; the property gives access to _Label2030 and adds nothing
        /// else.
        /// </summary>
        internal virtual Label Label2030
        {
            get
            {
                return this._Label2030;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The stored label is not checked for belonging to this dialog's Controls
                // collection.
                this._Label2030 = value;
            }
        }
        /// <summary>
        /// Label2029: an override that calls the base setter still runs the base body under the
        /// form's monitor.
        /// </summary>
        internal virtual Label Label2029
        {
            get
            {
                // Returns _Label2029 even when that label has been detached from its parent or
                // hidden.
                return this._Label2029;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label2029 = value;
            }
        }
        /// <summary>
        /// Label2028 is typed as Label, so only Label or derived control types can be assigned.
        /// </summary>
        internal virtual Label Label2028
        {
            get
            {
                return this._Label2028;
            }

            // Uses the same monitor as every other setter in this dialog, so a long held external
            // lock on the form delays it.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label2028 = value;
            }
        }
        /// <summary>
        /// Label2027: reading through the property and reading the field agree unless a subclass
        /// overrides this property.
        /// </summary>
        internal virtual Label Label2027
        {
            get
            {
                return this._Label2027;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The previous label stays referenced by anything else that held it; this line
                // only drops the field's own reference.
                this._Label2027 = value;
            }
        }
        /// <summary>
        /// Label2026 follows the shared pattern; nothing here reacts to the new value.
        /// </summary>
        internal virtual Label Label2026
        {
            get
            {
                return this._Label2026;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores the reference; a second call with a different label replaces the first
                // completely.
                this._Label2026 = value;
            }
        }
        /// <summary>
        /// Label2025 keeps its field private to the class while the property is open to the
        /// assembly.
        /// </summary>
        internal virtual Label Label2025
        {
            get
            {
                // An unassigned property returns null here, so a caller dereferencing it early
                // gets a NullReferenceException.
                return this._Label2025;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label2025 = value;
            }
        }
        /// <summary>
        /// Label2024 uses the same synchronised write and plain read as the rest.
        /// </summary>
        internal virtual Label Label2024
        {
            get
            {
                return this._Label2024;
            }

            // Locks on the instance, so setters on two different Dialog3 objects never block each
            // other.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label2024 = value;
            }
        }
        /// <summary>
        /// Label2023: assigning it from a worker thread updates the field but leaves any use of the
        /// label to the UI thread rules.
        /// </summary>
        internal virtual Label Label2023
        {
            get
            {
                return this._Label2023;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Assigns _Label2023 while the form's monitor is held.
                this._Label2023 = value;
            }
        }
        /// <summary>
        /// Label2022 can be reassigned any number of times; each write simply replaces the last.
        /// </summary>
        internal virtual Label Label2022
        {
            get
            {
                // Returns whichever reference the last completed write stored.
                return this._Label2022;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label2022 = value;
            }
        }
        /// <summary>
        /// Label2021 mirrors the other label properties without variation.
        /// </summary>
        internal virtual Label Label2021
        {
            get
            {
                return this._Label2021;
            }

            // Example: with two dialogs a and b, setting a.Label2021 and b.Label2021 at once does
            // not contend, as each locks its own instance.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label2021 = value;
            }
        }
        /// <summary>
        /// Label2020: a derived class can override just the setter to react to changes, provided it
        /// still stores into the field.
        /// </summary>
        internal virtual Label Label2020
        {
            get
            {
                return this._Label2020;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Field write only; layout, text and visibility of the label remain as they were.
                this._Label2020 = value;
            }
        }
        /// <summary>
        /// Label2019 carries the same rules for null, duplicates and concurrency as the properties
        /// above.
        /// </summary>
        internal virtual Label Label2019
        {
            get
            {
                return this._Label2019;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores the new label into _Label2019.
                this._Label2019 = value;
            }
        }
        /// <summary>
        /// Label2018: because reads are unlocked, a read may finish before a concurrent write and
        /// return the older label.
        /// </summary>
        internal virtual Label Label2018
        {
            get
            {
                return this._Label2018;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Assigning a disposed label is accepted; the property keeps whatever reference it
                // is given.
                this._Label2018 = value;
            }
        }
        /// <summary>
        /// Label2017 keeps the same shape, a virtual property over _Label2017.
        /// </summary>
        internal virtual Label Label2017
        {
            get
            {
                return this._Label2017;
            }

            // Only this accessor carries the Synchronized attribute; the property declaration
            // itself does not.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label2017 = value;
            }
        }
        /// <summary>
        /// Label2016: there is no setter side effect, so order of assignment among different labels
        /// does not matter to these properties.
        /// </summary>
        internal virtual Label Label2016
        {
            get
            {
                return this._Label2016;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2016; the value is stored exactly, with no wrapping or copying.
                this._Label2016 = value;
            }
        }
        /// <summary>
        /// Label2015 follows the common pattern with no additions.
        /// </summary>
        internal virtual Label Label2015
        {
            get
            {
                // Reads _Label2015; a caller holding the form's monitor can still read without any
                // change in result.
                return this._Label2015;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label2015 = value;
            }
        }
        /// <summary>
        /// Label2014: override behaviour applies only to callers that use the property, not to code
        /// that touches _Label2014 directly.
        /// </summary>
        internal virtual Label Label2014
        {
            get
            {
                return this._Label2014;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Replaces the stored reference in one step.
                this._Label2014 = value;
            }
        }
        /// <summary>
        /// Label2013 holds one Label reference and nothing more.
        /// </summary>
        internal virtual Label Label2013
        {
            get
            {
                return this._Label2013;
            }

            // Contention here arises only between writers on the same form, since every setter
            // locks the same object.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label2013 = value;
            }
        }
        /// <summary>
        /// Label2012: storing the same label in two different properties is allowed; each field
        /// simply points at the same object.
        /// </summary>
        internal virtual Label Label2012
        {
            get
            {
                return this._Label2012;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Assigns _Label2012 with the monitor held, so the write finishes before another
                // setter can begin.
                this._Label2012 = value;
            }
        }
        /// <summary>
        /// Label2011 behaves like its neighbours; no ordering rule applies between reading and
        /// writing it.
        /// </summary>
        internal virtual Label Label2011
        {
            get
            {
                return this._Label2011;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores value into _Label2011 unchanged.
                this._Label2011 = value;
            }
        }
        /// <summary>
        /// Label2010: a null read from this property means no label has been assigned or null was
        /// stored deliberately.
        /// </summary>
        internal virtual Label Label2010
        {
            get
            {
                return this._Label2010;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2010; the monitor is released when the accessor returns, even
                // though nothing here can throw.
                this._Label2010 = value;
            }
        }
        /// <summary>
        /// Label2009 follows the same pattern of unlocked read and locked write.
        /// </summary>
        internal virtual Label Label2009
        {
            get
            {
                // Returns _Label2009 directly.
                return this._Label2009;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label2009 = value;
            }
        }
        /// <summary>
        /// Label2008: internal visibility means code outside this assembly must go through other
        /// members to reach the label.
        /// </summary>
        internal virtual Label Label2008
        {
            get
            {
                return this._Label2008;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Overwrites _Label2008; any label stored there before keeps its own state.
                this._Label2008 = value;
            }
        }
        /// <summary>
        /// Label2007 works the same way as every other label property here.
        /// </summary>
        internal virtual Label Label2007
        {
            get
            {
                return this._Label2007;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2007 under the form's monitor.
                this._Label2007 = value;
            }
        }
        /// <summary>
        /// Label2006: a subclass override could swap the returned label without any change to
        /// _Label2006.
        /// </summary>
        internal virtual Label Label2006
        {
            get
            {
                return this._Label2006;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Assignment only; the form's Controls collection is left as it was.
                this._Label2006 = value;
            }
        }
        /// <summary>
        /// Label2005 repeats the property shape with its own field.
        /// </summary>
        internal virtual Label Label2005
        {
            get
            {
                return this._Label2005;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2005; null clears it.
                this._Label2005 = value;
            }
        }
        /// <summary>
        /// Label2004: reading it costs no lock, so it can be polled often without blocking writers.
        /// </summary>
        internal virtual Label Label2004
        {
            get
            {
                return this._Label2004;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores the new reference into _Label2004.
                this._Label2004 = value;
            }
        }
        /// <summary>
        /// Label2003 closes the first descending run of names, from 2050 down to 2003.
        /// </summary>
        internal virtual Label Label2003
        {
            get
            {
                return this._Label2003;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2003 with the form's monitor held.
                this._Label2003 = value;
            }
        }
        /// <summary>
        /// Label2197 opens a second descending run, from 2197 down to 2132, using the same pattern
        /// as the first.
        /// </summary>
        internal virtual Label Label2197
        {
            get
            {
                // Returns _Label2197 unchanged, null until it is assigned.
                return this._Label2197;
            }

            // The lock here is the same instance monitor used by the setters in the first run.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label2197 = value;
            }
        }
        /// <summary>
        /// Label2196: its writes wait for any setter of the first run that is in progress on the
        /// same form.
        /// </summary>
        internal virtual Label Label2196
        {
            get
            {
                return this._Label2196;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2196 and nothing else.
                this._Label2196 = value;
            }
        }
        /// <summary>
        /// Label2195 follows the shared pattern.
        /// </summary>
        internal virtual Label Label2195
        {
            get
            {
                return this._Label2195;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Example: two rapid writes of labels x then y on one thread leave y stored and
                // returned by the getter.
                this._Label2195 = value;
            }
        }
        /// <summary>
        /// Label2194: virtual, so the stored label may be supplied by an override in a subclass.
        /// </summary>
        internal virtual Label Label2194
        {
            get
            {
                return this._Label2194;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2194; the label previously held remains usable wherever else it is
                // referenced.
                this._Label2194 = value;
            }
        }
        /// <summary>
        /// Label2193 keeps the same null, duplicate and threading behaviour as the others.
        /// </summary>
        internal virtual Label Label2193
        {
            get
            {
                return this._Label2193;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Assigns _Label2193 inside the monitor.
                this._Label2193 = value;
            }
        }
        /// <summary>
        /// Label2192: an assigned label does not need to be a child of this dialog for the property
        /// to hold it.
        /// </summary>
        internal virtual Label Label2192
        {
            get
            {
                return this._Label2192;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores value into _Label2192.
                this._Label2192 = value;
            }
        }
        /// <summary>
        /// Label2191 repeats the pattern with its own field.
        /// </summary>
        internal virtual Label Label2191
        {
            get
            {
                // Returns _Label2191 without checking whether it has been disposed.
                return this._Label2191;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label2191 = value;
            }
        }
        /// <summary>
        /// Label2190: read and write rules match every other label property in this dialog.
        /// </summary>
        internal virtual Label Label2190
        {
            get
            {
                return this._Label2190;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The write replaces the old reference; no cleanup of the previous label happens
                // here.
                this._Label2190 = value;
            }
        }
        /// <summary>
        /// Label2189 stays internal and overridable like the rest.
        /// </summary>
        internal virtual Label Label2189
        {
            get
            {
                return this._Label2189;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2189 under the form's monitor.
                this._Label2189 = value;
            }
        }
        /// <summary>
        /// Label2188: concurrent readers see either the prior or the new label, never a partial
        /// value.
        /// </summary>
        internal virtual Label Label2188
        {
            get
            {
                return this._Label2188;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2188.
                this._Label2188 = value;
            }
        }
        /// <summary>
        /// Label2187 offers plain access to _Label2187.
        /// </summary>
        internal virtual Label Label2187
        {
            get
            {
                return this._Label2187;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2187; null is stored like any other value.
                this._Label2187 = value;
            }
        }
        /// <summary>
        /// Label2186: an override of its setter that adds its own lock would nest inside the
        /// monitor only if it calls the base setter.
        /// </summary>
        internal virtual Label Label2186
        {
            get
            {
                return this._Label2186;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2186 while holding the instance monitor.
                this._Label2186 = value;
            }
        }
        /// <summary>
        /// Label2185 follows the same pattern.
        /// </summary>
        internal virtual Label Label2185
        {
            get
            {
                return this._Label2185;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Assigns _Label2185 with no notification to other code.
                this._Label2185 = value;
            }
        }
        /// <summary>
        /// Label2184: the getter never creates a label on demand, so null remains possible.
        /// </summary>
        internal virtual Label Label2184
        {
            get
            {
                return this._Label2184;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2184.
                this._Label2184 = value;
            }
        }
        /// <summary>
        /// Label2183 mirrors its neighbours.
        /// </summary>
        internal virtual Label Label2183
        {
            get
            {
                return this._Label2183;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2183 inside the lock.
                this._Label2183 = value;
            }
        }
        /// <summary>
        /// Label2182: assigning it from several threads yields whichever write ran last under the
        /// monitor.
        /// </summary>
        internal virtual Label Label2182
        {
            get
            {
                return this._Label2182;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2182 with no side effects.
                this._Label2182 = value;
            }
        }
        /// <summary>
        /// Label2181 follows the shared pattern.
        /// </summary>
        internal virtual Label Label2181
        {
            get
            {
                return this._Label2181;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2181; the earlier label keeps its parent, text and position.
                this._Label2181 = value;
            }
        }
        /// <summary>
        /// Label2180: reads through the property may differ from the field only when a subclass
        /// overrides it.
        /// </summary>
        internal virtual Label Label2180
        {
            get
            {
                return this._Label2180;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2180.
                this._Label2180 = value;
            }
        }
        /// <summary>
        /// Label2179 repeats the pattern.
        /// </summary>
        internal virtual Label Label2179
        {
            get
            {
                return this._Label2179;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Assigns _Label2179 under the instance monitor.
                this._Label2179 = value;
            }
        }
        /// <summary>
        /// Label2178: like every label property here, it does no validation of the assigned value.
        /// </summary>
        internal virtual Label Label2178
        {
            get
            {
                return this._Label2178;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2178.
                this._Label2178 = value;
            }
        }
        /// <summary>
        /// Label2177 keeps the common behaviour.
        /// </summary>
        internal virtual Label Label2177
        {
            get
            {
                return this._Label2177;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2177 inside the form's monitor.
                this._Label2177 = value;
            }
        }
        /// <summary>
        /// Label2176: reading it never waits, even while another thread holds the form's monitor.
        /// </summary>
        internal virtual Label Label2176
        {
            get
            {
                return this._Label2176;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2176.
                this._Label2176 = value;
            }
        }
        /// <summary>
        /// Label2175 follows the shared pattern.
        /// </summary>
        internal virtual Label Label2175
        {
            get
            {
                return this._Label2175;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2175; reassigning the same label changes nothing.
                this._Label2175 = value;
            }
        }
        /// <summary>
        /// Label2174: override behaviour follows the form's runtime type, not the type of the
        /// variable used to call it.
        /// </summary>
        internal virtual Label Label2174
        {
            get
            {
                return this._Label2174;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2174.
                this._Label2174 = value;
            }
        }
        /// <summary>
        /// Label2173 mirrors its neighbours.
        /// </summary>
        internal virtual Label Label2173
        {
            get
            {
                return this._Label2173;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Assigns _Label2173 under the lock.
                this._Label2173 = value;
            }
        }
        /// <summary>
        /// Label2172: null is a possible result of the getter at any time before the first
        /// assignment.
        /// </summary>
        internal virtual Label Label2172
        {
            get
            {
                return this._Label2172;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2172.
                this._Label2172 = value;
            }
        }
        /// <summary>
        /// Label2171 repeats the pattern.
        /// </summary>
        internal virtual Label Label2171
        {
            get
            {
                return this._Label2171;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2171 inside the monitor.
                this._Label2171 = value;
            }
        }
        /// <summary>
        /// Label2170: writes contend with every other setter on the same dialog, from either run of
        /// names.
        /// </summary>
        internal virtual Label Label2170
        {
            get
            {
                return this._Label2170;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2170.
                this._Label2170 = value;
            }
        }
        /// <summary>
        /// Label2169 follows the shared pattern.
        /// </summary>
        internal virtual Label Label2169
        {
            get
            {
                return this._Label2169;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2169; no event handlers are attached.
                this._Label2169 = value;
            }
        }
        /// <summary>
        /// Label2168: the property only forwards to _Label2168, adding the lock on writes.
        /// </summary>
        internal virtual Label Label2168
        {
            get
            {
                return this._Label2168;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2168.
                this._Label2168 = value;
            }
        }
        /// <summary>
        /// Label2167 keeps the common behaviour.
        /// </summary>
        internal virtual Label Label2167
        {
            get
            {
                return this._Label2167;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Assigns _Label2167 with the form's monitor held.
                this._Label2167 = value;
            }
        }
        /// <summary>
        /// Label2166: internal, so only code in this assembly can replace it.
        /// </summary>
        internal virtual Label Label2166
        {
            get
            {
                return this._Label2166;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2166.
                this._Label2166 = value;
            }
        }
        /// <summary>
        /// Label2165 follows the same pattern.
        /// </summary>
        internal virtual Label Label2165
        {
            get
            {
                return this._Label2165;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2165.
                this._Label2165 = value;
            }
        }
        /// <summary>
        /// Label2164: a read racing a write returns one complete reference.
        /// </summary>
        internal virtual Label Label2164
        {
            get
            {
                return this._Label2164;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2164.
                this._Label2164 = value;
            }
        }
        /// <summary>
        /// Label2163 mirrors its neighbours.
        /// </summary>
        internal virtual Label Label2163
        {
            get
            {
                return this._Label2163;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2163 under the lock.
                this._Label2163 = value;
            }
        }
        /// <summary>
        /// Label2162: the stored reference is returned exactly as assigned.
        /// </summary>
        internal virtual Label Label2162
        {
            get
            {
                return this._Label2162;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2162.
                this._Label2162 = value;
            }
        }
        /// <summary>
        /// Label2161 repeats the pattern.
        /// </summary>
        internal virtual Label Label2161
        {
            get
            {
                return this._Label2161;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2161; the old label is not disposed.
                this._Label2161 = value;
            }
        }
        /// <summary>
        /// Label2160 follows the shared read and write rules.
        /// </summary>
        internal virtual Label Label2160
        {
            get
            {
                return this._Label2160;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2160.
                this._Label2160 = value;
            }
        }
        /// <summary>
        /// Label2159 keeps the common behaviour.
        /// </summary>
        internal virtual Label Label2159
        {
            get
            {
                return this._Label2159;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2159 inside the monitor.
                this._Label2159 = value;
            }
        }
        /// <summary>
        /// Label2158: overriding it in a subclass changes what callers of the property see.
        /// </summary>
        internal virtual Label Label2158
        {
            get
            {
                return this._Label2158;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2158.
                this._Label2158 = value;
            }
        }
        /// <summary>
        /// Label2157 mirrors its neighbours.
        /// </summary>
        internal virtual Label Label2157
        {
            get
            {
                return this._Label2157;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2157.
                this._Label2157 = value;
            }
        }
        /// <summary>
        /// Label2156 follows the same pattern.
        /// </summary>
        internal virtual Label Label2156
        {
            get
            {
                return this._Label2156;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2156 under the form's monitor.
                this._Label2156 = value;
            }
        }
        /// <summary>
        /// Label2155: null may be stored and read back.
        /// </summary>
        internal virtual Label Label2155
        {
            get
            {
                return this._Label2155;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2155.
                this._Label2155 = value;
            }
        }
        /// <summary>
        /// Label2154 repeats the pattern.
        /// </summary>
        internal virtual Label Label2154
        {
            get
            {
                return this._Label2154;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2154.
                this._Label2154 = value;
            }
        }
        /// <summary>
        /// Label2153 keeps the common behaviour.
        /// </summary>
        internal virtual Label Label2153
        {
            get
            {
                return this._Label2153;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2153 inside the lock.
                this._Label2153 = value;
            }
        }
        /// <summary>
        /// Label2152: reads are unlocked and never block.
        /// </summary>
        internal virtual Label Label2152
        {
            get
            {
                return this._Label2152;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2152.
                this._Label2152 = value;
            }
        }
        /// <summary>
        /// Label2151 follows the shared pattern.
        /// </summary>
        internal virtual Label Label2151
        {
            get
            {
                return this._Label2151;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2151.
                this._Label2151 = value;
            }
        }
        /// <summary>
        /// Label2150 mirrors its neighbours.
        /// </summary>
        internal virtual Label Label2150
        {
            get
            {
                return this._Label2150;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2150 under the monitor.
                this._Label2150 = value;
            }
        }
        /// <summary>
        /// Label2149: the setter serialises with all other setters on this dialog.
        /// </summary>
        internal virtual Label Label2149
        {
            get
            {
                return this._Label2149;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2149.
                this._Label2149 = value;
            }
        }
        /// <summary>
        /// Label2148 repeats the pattern.
        /// </summary>
        internal virtual Label Label2148
        {
            get
            {
                return this._Label2148;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2148.
                this._Label2148 = value;
            }
        }
        /// <summary>
        /// Label2147 keeps the common behaviour.
        /// </summary>
        internal virtual Label Label2147
        {
            get
            {
                return this._Label2147;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2147; the earlier label is left untouched.
                this._Label2147 = value;
            }
        }
        /// <summary>
        /// Label2146 follows the same pattern.
        /// </summary>
        internal virtual Label Label2146
        {
            get
            {
                return this._Label2146;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2146.
                this._Label2146 = value;
            }
        }
        /// <summary>
        /// Label2145: internal and virtual like the rest.
        /// </summary>
        internal virtual Label Label2145
        {
            get
            {
                return this._Label2145;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2145 inside the monitor.
                this._Label2145 = value;
            }
        }
        /// <summary>
        /// Label2144 mirrors its neighbours.
        /// </summary>
        internal virtual Label Label2144
        {
            get
            {
                return this._Label2144;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2144.
                this._Label2144 = value;
            }
        }
        /// <summary>
        /// Label2143 follows the shared pattern.
        /// </summary>
        internal virtual Label Label2143
        {
            get
            {
                return this._Label2143;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2143.
                this._Label2143 = value;
            }
        }
        /// <summary>
        /// Label2142: its getter may return null until the field is assigned.
        /// </summary>
        internal virtual Label Label2142
        {
            get
            {
                return this._Label2142;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2142 under the lock.
                this._Label2142 = value;
            }
        }
        /// <summary>
        /// Label2141 repeats the pattern.
        /// </summary>
        internal virtual Label Label2141
        {
            get
            {
                return this._Label2141;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2141.
                this._Label2141 = value;
            }
        }
        /// <summary>
        /// Label2140 keeps the common behaviour.
        /// </summary>
        internal virtual Label Label2140
        {
            get
            {
                return this._Label2140;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2140.
                this._Label2140 = value;
            }
        }
        /// <summary>
        /// Label2139 follows the same pattern.
        /// </summary>
        internal virtual Label Label2139
        {
            get
            {
                return this._Label2139;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2139 inside the monitor.
                this._Label2139 = value;
            }
        }
        /// <summary>
        /// Label2138 mirrors its neighbours.
        /// </summary>
        internal virtual Label Label2138
        {
            get
            {
                return this._Label2138;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2138.
                this._Label2138 = value;
            }
        }
        /// <summary>
        /// Label2137 follows the shared pattern.
        /// </summary>
        internal virtual Label Label2137
        {
            get
            {
                return this._Label2137;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2137.
                this._Label2137 = value;
            }
        }
        /// <summary>
        /// Label2136 repeats the pattern.
        /// </summary>
        internal virtual Label Label2136
        {
            get
            {
                return this._Label2136;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2136 under the form's monitor.
                this._Label2136 = value;
            }
        }
        /// <summary>
        /// Label2135 keeps the common behaviour.
        /// </summary>
        internal virtual Label Label2135
        {
            get
            {
                return this._Label2135;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2135.
                this._Label2135 = value;
            }
        }
        /// <summary>
        /// Label2134 follows the same pattern.
        /// </summary>
        internal virtual Label Label2134
        {
            get
            {
                return this._Label2134;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2134.
                this._Label2134 = value;
            }
        }
        /// <summary>
        /// Label2133 mirrors its neighbours.
        /// </summary>
        internal virtual Label Label2133
        {
            get
            {
                return this._Label2133;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Writes _Label2133 inside the lock.
                this._Label2133 = value;
            }
        }
        /// <summary>
        /// Label2132 closes the second run of names and behaves like every property above it.
        /// </summary>
        internal virtual Label Label2132
        {
            get
            {
                return this._Label2132;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores _Label2132 while the form's monitor is held, like every other setter in
                // this dialog.
                this._Label2132 = value;
            }
        }
    }
}
