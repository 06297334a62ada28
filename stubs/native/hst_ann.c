/* Stand-in for HST_ANN.dll, the native neural-network library that HistorianAnalytics (005, and
   004's copy) declares; the real library cannot be had. In place of a network it fits a plain
   model, least squares of the output on the first NINP (1 to 4) inputs and a constant; an input
   that repeats an earlier one (004's plot_chart passes column 5 twice) gets weight 0.
   Every argument is a pointer (ByRef) except the two trailing string lengths (ByVal); the
   Char() arguments arrive as ANSI bytes with no terminating 0, OPCASE1 CASEL1 long and OPCASE
   CASEL long (OPCASEL1/OPCASEL hold the same lengths). OPCASE is the folder that holds the
   model (004's plot_chart passes TextBox21, the log folder, in both strings); OPCASE1 is not
   read. Each section's model is one text file <OPCASE>/ann_config_<SECTION> (005 probes the log
   folder for its prefix followed by the section number), one value a line: NINP, UPMTHD, NUNITS,
   ITER, RMSE, SECTION, GUID, NTRAIN, then the NINP + 1 weights (constant first).
   - train_ann(ERES out, VIN1..VIN4 in, VOUT1 in: each the first of NTRAIN rows, NTRAIN, NINP,
     ITER, NUNITS in, RMSE out, UPMTHD, SECTION, GUID in, strings): fits and saves. RMSE is the
     root-mean-square residual over the rows, ERES the largest absolute residual. With no rows,
     NINP outside 1..4 or a file that cannot be written, nothing is saved and both are -1.
     ITER, NUNITS, UPMTHD and GUID are the network's settings: saved and read back, not needed
     by the fit.
   - read_ann_config(INDIM, MTH, HID1 out, ERR1 out, PSEC in, GUID out, strings): the settings of
     section PSEC's model (NINP, UPMTHD, NUNITS, RMSE, GUID); INDIM 0 when there is none.
   - jnet_inout(IN1..IN4 in, OUT1 out, SECTION in, strings): the model of SECTION evaluated at
     the inputs (the first NINP of them); OUT1 is left as it was when there is no model. */
#include <math.h>
#include <stdio.h>
#include <stdlib.h>

#define MAXIN 4

typedef struct {
    int ninp, upmthd, nunits, iter, section, guid, ntrain;
    double rmse, w[MAXIN + 1];
} model;

static void model_path(char *path, size_t size, const char *dir, int len, int section)
{
    int n = 0;
    while (n < len && dir[n] != '\0') n++;
    const char *sep = n > 0 && (dir[n - 1] == '/' || dir[n - 1] == '\\') ? "" : "/";
    snprintf(path, size, "%.*s%sann_config_%d", n, dir, sep, section);
}

static int model_read(model *m, const char *dir, int len, int section)
{
    char path[4096];
    model_path(path, sizeof path, dir, len, section);
    FILE *f = fopen(path, "r");
    if (!f) return 0;
    int ok = fscanf(f, "%d %d %d %d %lf %d %d %d", &m->ninp, &m->upmthd, &m->nunits, &m->iter,
        &m->rmse, &m->section, &m->guid, &m->ntrain) == 8 && m->ninp >= 1 && m->ninp <= MAXIN;
    for (int k = 0; ok && k <= m->ninp; k++) ok = fscanf(f, "%lf", &m->w[k]) == 1;
    fclose(f);
    return ok;
}

/* Least squares by modified Gram-Schmidt on the columns (1, x1..xn); a column whose remainder
   is below 1e-9 of its length depends on the earlier ones and is left out (weight 0). */
static void fit(model *m, const double *const *x, const double *y)
{
    int n = m->ntrain, c = m->ninp + 1;
    double *q = malloc(sizeof(double) * n * c), r[MAXIN + 1][MAXIN + 1] = {{0}}, z[MAXIN + 1];
    int keep[MAXIN + 1];
    for (int j = 0; j < c; j++) {
        double *v = q + j * n, len = 0.0, rest = 0.0;
        for (int i = 0; i < n; i++) { v[i] = j == 0 ? 1.0 : x[j - 1][i]; len += v[i] * v[i]; }
        for (int k = 0; k < j; k++) {
            if (!keep[k]) continue;
            double d = 0.0;
            for (int i = 0; i < n; i++) d += q[k * n + i] * v[i];
            r[k][j] = d;
            for (int i = 0; i < n; i++) v[i] -= d * q[k * n + i];
        }
        for (int i = 0; i < n; i++) rest += v[i] * v[i];
        keep[j] = rest > 1e-18 * len && rest > 0.0;
        r[j][j] = sqrt(rest);
        for (int i = 0; keep[j] && i < n; i++) v[i] /= r[j][j];
        z[j] = 0.0;
        for (int i = 0; keep[j] && i < n; i++) z[j] += v[i] * y[i];
    }
    for (int j = c - 1; j >= 0; j--) {
        m->w[j] = 0.0;
        if (!keep[j]) continue;
        double s = z[j];
        for (int k = j + 1; k < c; k++) s -= r[j][k] * m->w[k];
        m->w[j] = s / r[j][j];
    }
    free(q);
}

static double model_eval(const model *m, const double *in)
{
    double s = m->w[0];
    for (int k = 0; k < m->ninp; k++) s += m->w[k + 1] * in[k];
    return s;
}

void train_ann(double *ERES, double *VIN1, double *VIN2, double *VIN3, double *VIN4,
    double *VOUT1, int *NTRAIN, int *NINP, int *ITER, int *NUNITS, double *RMSE, int *UPMTHD,
    int *SECTION, int *GUID, int *OPCASEL1, char *OPCASE1, int *OPCASEL, char *OPCASE,
    int CASEL1, int CASEL)
{
    model m = {*NINP, *UPMTHD, *NUNITS, *ITER, *SECTION, *GUID, *NTRAIN, 0.0, {0}};
    const double *x[MAXIN] = {VIN1, VIN2, VIN3, VIN4};
    char path[4096];
    FILE *f = NULL;
    *ERES = *RMSE = -1.0;
    if (m.ntrain < 1 || m.ninp < 1 || m.ninp > MAXIN) return;
    fit(&m, x, VOUT1);
    double ss = 0.0, worst = 0.0;
    for (int i = 0; i < m.ntrain; i++) {
        double in[MAXIN];
        for (int k = 0; k < m.ninp; k++) in[k] = x[k][i];
        double e = fabs(model_eval(&m, in) - VOUT1[i]);
        ss += e * e;
        if (e > worst) worst = e;
    }
    m.rmse = sqrt(ss / m.ntrain);
    model_path(path, sizeof path, OPCASE, CASEL, m.section);
    if (!(f = fopen(path, "w"))) return;
    fprintf(f, "%d\n%d\n%d\n%d\n%.17g\n%d\n%d\n%d\n", m.ninp, m.upmthd, m.nunits, m.iter, m.rmse,
        m.section, m.guid, m.ntrain);
    for (int k = 0; k <= m.ninp; k++) fprintf(f, "%.17g\n", m.w[k]);
    if (fclose(f) != 0) return;
    *RMSE = m.rmse;
    *ERES = worst;
}

void read_ann_config(int *INDIM, int *MTH, int *HID1, double *ERR1, int *PSEC, int *GUID,
    int *OPCASEL1, char *OPCASE1, int *OPCASEL, char *OPCASE, int CASEL1, int CASEL)
{
    model m;
    if (!model_read(&m, OPCASE, CASEL, *PSEC)) { *INDIM = 0; return; }
    *INDIM = m.ninp;
    *MTH = m.upmthd;
    *HID1 = m.nunits;
    *ERR1 = m.rmse;
    *GUID = m.guid;
}

void jnet_inout(double *IN1, double *IN2, double *IN3, double *IN4, double *OUT1, int *SECTION,
    int *OPCASEL1, char *OPCASE1, int *OPCASEL, char *OPCASE, int CASEL1, int CASEL)
{
    model m;
    double in[MAXIN] = {*IN1, *IN2, *IN3, *IN4};
    if (model_read(&m, OPCASE, CASEL, *SECTION)) *OUT1 = model_eval(&m, in);
}
