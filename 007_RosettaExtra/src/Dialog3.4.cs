/*
 * Declares 114 Label properties on the Dialog3 form, grouped in runs of descending numbers. Each
 * property only stores and returns a Label reference and runs no other code. Every setter takes a
 * lock on the form instance for the length of the assignment, while getters read without locking.
 * The attribute on each backing field ties that field to its property name as metadata only, so
 * none of these declarations decides what a label shows or where it sits.
 */
using Microsoft.VisualBasic.CompilerServices;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace RosettaExtra;
public partial class Dialog3 : Form
{
	/// <summary>
	/// The field-targeted AccessedThroughProperty attribute lands on the compiler-generated backing
	/// field of this auto-property, recording that the field is reached through the property named
	/// in the string. The string is a plain literal, not nameof, so renaming a property without
	/// editing its matching string leaves the metadata pointing at a name that no longer exists.
	/// The compiler does not catch the mismatch, and nothing fails at run time either.
	/// </summary>
	[field: AccessedThroughProperty("Label2310")]
	internal virtual Label Label2310 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	/// <summary>
	/// MethodImplOptions.Synchronized on an instance setter makes the runtime hold a lock on this
	/// Dialog3 instance while the setter runs. Two threads assigning any of these labels on the
	/// same form therefore take turns. They also wait on any other synchronized instance member or
	/// lock(this) block on that form, so a long-running lock on the form elsewhere delays every
	/// label assignment here.
	/// </summary>
	[field: AccessedThroughProperty("Label2309")]
	internal virtual Label Label2309 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	/// <summary>
	/// Only the setter is synchronized; the getter takes no lock. A read that overlaps an
	/// assignment still returns either the old or the new Label, never a torn value, because
	/// reference-sized reads and writes are atomic on the CLR. A caller that reads one label and
	/// then another can still see a mix of before and after states.
	/// </summary>
	[field: AccessedThroughProperty("Label2308")]
	internal virtual Label Label2308 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	/// <summary>
	/// The setter is auto-implemented, so assigning a new Label only swaps the stored reference. It
	/// does not remove the previous Label from the form's Controls collection or add the new one.
	/// It does not copy text, position or event handlers across, and it does not dispose the old
	/// control. Any such steps must be done by whoever makes the assignment.
	/// </summary>
	[field: AccessedThroughProperty("Label2307")]
	internal virtual Label Label2307 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	/// <summary>
	/// Until something assigns it, the backing field holds null, as for any reference-typed
	/// auto-property. Reading Text or any other member through this property before assignment
	/// throws NullReferenceException. Code that may run before the form's controls are set up
	/// should check for null first.
	/// </summary>
	[field: AccessedThroughProperty("Label2306")]
	internal virtual Label Label2306 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	/// <summary>
	/// Because the property is virtual, a subclass of Dialog3 can override it. An override's setter
	/// does not inherit MethodImplOptions.Synchronized and must declare it again to keep the
	/// per-instance locking. The AccessedThroughProperty attribute stays on this class's backing
	/// field, which an override that declares its own storage would no longer use.
	/// </summary>
	[field: AccessedThroughProperty("Label2305")]
	internal virtual Label Label2305 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	/// <summary>
	/// Internal access lets any type in the same assembly read or replace this reference. Replacing
	/// the reference from a worker thread is allowed by the lock. Touching the Label itself, such
	/// as setting Text or Visible, must still happen on the thread that created the control, as
	/// Windows Forms requires. Otherwise the debugger's cross-thread check raises
	/// InvalidOperationException, or behaviour becomes unpredictable.
	/// </summary>
	[field: AccessedThroughProperty("Label2304")]
	internal virtual Label Label2304 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2303")]
	internal virtual Label Label2303 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2302")]
	internal virtual Label Label2302 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2301")]
	internal virtual Label Label2301 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2300")]
	internal virtual Label Label2300 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2299")]
	internal virtual Label Label2299 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2298")]
	internal virtual Label Label2298 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2297")]
	internal virtual Label Label2297 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2296")]
	internal virtual Label Label2296 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2295")]
	internal virtual Label Label2295 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2294")]
	internal virtual Label Label2294 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2293")]
	internal virtual Label Label2293 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2292")]
	internal virtual Label Label2292 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	/// <summary>
	/// A second run starts here, counting down from 2331 to 2312, twenty properties in all. It
	/// follows the same pattern as the first run: an attribute naming its own property, then an
	/// internal virtual auto-property with a synchronized setter. The order of declarations carries
	/// no behaviour, because nothing in these declarations depends on where a property sits in the
	/// class.
	/// </summary>
	[field: AccessedThroughProperty("Label2331")]
	internal virtual Label Label2331 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2330")]
	internal virtual Label Label2330 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2329")]
	internal virtual Label Label2329 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2328")]
	internal virtual Label Label2328 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2327")]
	internal virtual Label Label2327 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2326")]
	internal virtual Label Label2326 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2325")]
	internal virtual Label Label2325 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2324")]
	internal virtual Label Label2324 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2323")]
	internal virtual Label Label2323 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2322")]
	internal virtual Label Label2322 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2321")]
	internal virtual Label Label2321 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2320")]
	internal virtual Label Label2320 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2319")]
	internal virtual Label Label2319 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2318")]
	internal virtual Label Label2318 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2317")]
	internal virtual Label Label2317 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2316")]
	internal virtual Label Label2316 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2315")]
	internal virtual Label Label2315 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2314")]
	internal virtual Label Label2314 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2313")]
	internal virtual Label Label2313 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2312")]
	internal virtual Label Label2312 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	/// <summary>
	/// A third run of twenty-one properties counts down from 2352 to 2332. Each declaration is
	/// independent of its neighbours, so adding, deleting or reordering one affects only code that
	/// names that property. The one coupling inside a declaration is that the attribute string must
	/// equal the property name.
	/// </summary>
	[field: AccessedThroughProperty("Label2352")]
	internal virtual Label Label2352 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2351")]
	internal virtual Label Label2351 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2350")]
	internal virtual Label Label2350 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2349")]
	internal virtual Label Label2349 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2348")]
	internal virtual Label Label2348 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2347")]
	internal virtual Label Label2347 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2346")]
	internal virtual Label Label2346 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2345")]
	internal virtual Label Label2345 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2344")]
	internal virtual Label Label2344 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2343")]
	internal virtual Label Label2343 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2342")]
	internal virtual Label Label2342 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2341")]
	internal virtual Label Label2341 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2340")]
	internal virtual Label Label2340 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2339")]
	internal virtual Label Label2339 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2338")]
	internal virtual Label Label2338 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2337")]
	internal virtual Label Label2337 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2336")]
	internal virtual Label Label2336 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2335")]
	internal virtual Label Label2335 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2334")]
	internal virtual Label Label2334 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2333")]
	internal virtual Label Label2333 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2332")]
	internal virtual Label Label2332 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	/// <summary>
	/// A fourth run counts down from 2371 to 2353, nineteen properties. The runs are not in numeric
	/// order across the file: this one follows the 2352 run and precedes the 2433 run. Anyone
	/// searching for a label by number should search for the exact name rather than scan by
	/// position.
	/// </summary>
	[field: AccessedThroughProperty("Label2371")]
	internal virtual Label Label2371 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2370")]
	internal virtual Label Label2370 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2369")]
	internal virtual Label Label2369 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2368")]
	internal virtual Label Label2368 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2367")]
	internal virtual Label Label2367 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2366")]
	internal virtual Label Label2366 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2365")]
	internal virtual Label Label2365 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2364")]
	internal virtual Label Label2364 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2363")]
	internal virtual Label Label2363 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2362")]
	internal virtual Label Label2362 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2361")]
	internal virtual Label Label2361 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2360")]
	internal virtual Label Label2360 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2359")]
	internal virtual Label Label2359 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2358")]
	internal virtual Label Label2358 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2357")]
	internal virtual Label Label2357 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2356")]
	internal virtual Label Label2356 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2355")]
	internal virtual Label Label2355 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2354")]
	internal virtual Label Label2354 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2353")]
	internal virtual Label Label2353 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	/// <summary>
	/// The last and largest run holds thirty-five properties, counting down from 2433 to 2399. All
	/// of them share the form's single lock in their setters, so assigning many labels in a tight
	/// loop takes and releases that lock once per assignment. Each assignment stays a short,
	/// separate critical section rather than one long one.
	/// </summary>
	[field: AccessedThroughProperty("Label2433")]
	internal virtual Label Label2433 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2432")]
	internal virtual Label Label2432 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2431")]
	internal virtual Label Label2431 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2430")]
	internal virtual Label Label2430 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2429")]
	internal virtual Label Label2429 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2428")]
	internal virtual Label Label2428 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2427")]
	internal virtual Label Label2427 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2426")]
	internal virtual Label Label2426 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2425")]
	internal virtual Label Label2425 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2424")]
	internal virtual Label Label2424 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2423")]
	internal virtual Label Label2423 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2422")]
	internal virtual Label Label2422 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2421")]
	internal virtual Label Label2421 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2420")]
	internal virtual Label Label2420 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2419")]
	internal virtual Label Label2419 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2418")]
	internal virtual Label Label2418 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2417")]
	internal virtual Label Label2417 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2416")]
	internal virtual Label Label2416 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2415")]
	internal virtual Label Label2415 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2414")]
	internal virtual Label Label2414 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2413")]
	internal virtual Label Label2413 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2412")]
	internal virtual Label Label2412 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2411")]
	internal virtual Label Label2411 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2410")]
	internal virtual Label Label2410 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2409")]
	internal virtual Label Label2409 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2408")]
	internal virtual Label Label2408 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2407")]
	internal virtual Label Label2407 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2406")]
	internal virtual Label Label2406 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2405")]
	internal virtual Label Label2405 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2404")]
	internal virtual Label Label2404 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2403")]
	internal virtual Label Label2403 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2402")]
	internal virtual Label Label2402 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2401")]
	internal virtual Label Label2401 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	[field: AccessedThroughProperty("Label2400")]
	internal virtual Label Label2400 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

	/// <summary>
	/// To add a further label in this style, copy one of these pairs. Change both the attribute
	/// string and the property name to the same new identifier, and keep the Synchronized setter so
	/// the new property locks like the others.
	/// </summary>
	[field: AccessedThroughProperty("Label2399")]
	internal virtual Label Label2399 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
}
