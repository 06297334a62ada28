/* Shared data of the native stand-ins: the 21 components of ISO 20765-2 / GERG-2008 in their
   order (methane, nitrogen, carbon dioxide, ethane, propane, n-butane, isobutane, n-pentane,
   isopentane, n-hexane, n-heptane, n-octane, n-nonane, n-decane, hydrogen, oxygen, carbon
   monoxide, water, hydrogen sulphide, helium, argon), their molar masses in kg/kmol and their
   ideal-gas isobaric heat capacities cp/R near 300 K. */
#ifndef GAS_H
#define GAS_H
#define NCOMP 21
#define RGAS 8.314462618 /* J/(mol K) */
static const double GAS_M[NCOMP] = {16.04246, 28.0134, 44.0095, 30.06904, 44.09562, 58.1222,
    58.1222, 72.14878, 72.14878, 86.17536, 100.20194, 114.22852, 128.2551, 142.28168, 2.01588,
    31.9988, 28.0101, 18.01528, 34.08088, 4.002602, 39.948};
static const double GAS_CP[NCOMP] = {4.30, 3.50, 4.48, 6.32, 8.88, 11.90, 11.80, 14.50, 14.40,
    17.20, 20.00, 22.80, 25.60, 28.40, 3.47, 3.53, 3.51, 4.04, 4.11, 2.50, 2.50};

/* Mole fractions from the caller's composition, normalised by its sum (any scale: fractions
   or percent). Returns the sum; 0 means no composition. */
static double gas_fractions(const double *xi, double *x)
{
    double s = 0.0;
    for (int i = 0; i < NCOMP; i++) s += xi[i];
    for (int i = 0; i < NCOMP; i++) x[i] = s != 0.0 ? xi[i] / s : 0.0;
    return s;
}

static double gas_molar_mass(const double *x)
{
    double m = 0.0;
    for (int i = 0; i < NCOMP; i++) m += x[i] * GAS_M[i];
    return m;
}

static double gas_cp_r(const double *x)
{
    double c = 0.0;
    for (int i = 0; i < NCOMP; i++) c += x[i] * GAS_CP[i];
    return c;
}
#endif
