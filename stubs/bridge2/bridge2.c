/*
 * bridge2 stand-in: our own replacement for the program's native numerical library
 * bridge2.dll, which cannot be had. Built by gcc into libbridge2.so beside ScEvaM2.exe, where
 * Mono finds it for the "bridge2.dll" that Form1.vb declares. Written from the callers and from
 * shared/bridge2.md: every function computes its answer from its arguments and returns 0.
 *
 * Processing times are Gaussian mixtures (Comp lists). The normal approximation is the mixture
 * engine with one component per processing time; the mixture approximation reduces every sum
 * and maximum to at most K components; the simulation samples every processing time.
 */
#include <math.h>
#include <stdlib.h>
#include <string.h>

#define TINY 1e-12
#define GRID 20000

/* ---------------------------------------------------------------- normal helpers */
static double pdf(double z) { return exp(-0.5 * z * z) / sqrt(2.0 * M_PI); }
static double cdf(double z) { return 0.5 * erfc(-z / sqrt(2.0)); }

/* Clark: max of two independent normals, replaced by the normal of the same mean and
   variance. */
static void clark(double m1, double v1, double m2, double v2, double *m, double *v)
{
    double t = sqrt(v1 + v2);
    if (t < TINY) {
        *m = m1 > m2 ? m1 : m2;
        *v = m1 > m2 ? v1 : v2;
        return;
    }
    double a = (m1 - m2) / t, e1, e2;
    e1 = m1 * cdf(a) + m2 * cdf(-a) + t * pdf(a);
    e2 = (m1 * m1 + v1) * cdf(a) + (m2 * m2 + v2) * cdf(-a) + (m1 + m2) * t * pdf(a);
    *m = e1;
    *v = e2 - e1 * e1 > 0 ? e2 - e1 * e1 : 0;
}

/* ---------------------------------------------------------------- Gaussian mixtures */
typedef struct { double m, v, p; } Comp;
typedef struct { int n; Comp *c; } Mix; /* n = 0: no value yet (no predecessor) */

static Mix mix_new(int n)
{
    Mix x;
    x.n = n;
    x.c = calloc(n > 0 ? n : 1, sizeof(Comp));
    return x;
}
static Mix mix_none(void) { return mix_new(0); }
static Mix mix_copy(Mix a)
{
    Mix x = mix_new(a.n);
    memcpy(x.c, a.c, a.n * sizeof(Comp));
    return x;
}
static void mix_set(Mix *to, Mix from) /* frees what *to held */
{
    free(to->c);
    *to = from;
}
/* g components of row r of (rows, g) arrays */
static Mix mix_row(const double *Mu, const double *S2, const double *P, int r, int g)
{
    Mix x = mix_new(g);
    for (int c = 0; c < g; c++) {
        x.c[c].m = Mu[r * g + c];
        x.c[c].v = S2[r * g + c];
        x.c[c].p = P[r * g + c];
    }
    return x;
}
static int by_mean(const void *a, const void *b)
{
    double d = ((const Comp *)a)->m - ((const Comp *)b)->m;
    return d < 0 ? -1 : d > 0;
}
/* merge the two components with the closest means until at most K are left */
static void mix_reduce(Mix *x, int K)
{
    if (K < 1) K = 1;
    qsort(x->c, x->n, sizeof(Comp), by_mean);
    while (x->n > K) {
        int b = 0;
        for (int i = 1; i < x->n - 1; i++)
            if (x->c[i + 1].m - x->c[i].m < x->c[b + 1].m - x->c[b].m) b = i;
        Comp *u = &x->c[b], *w = &x->c[b + 1];
        double p = u->p + w->p, m, s;
        if (p > 0) {
            m = (u->p * u->m + w->p * w->m) / p;
            s = (u->p * (u->v + u->m * u->m) + w->p * (w->v + w->m * w->m)) / p - m * m;
        } else {
            m = (u->m + w->m) / 2;
            s = (u->v + w->v) / 2;
        }
        u->m = m;
        u->v = s > 0 ? s : 0;
        u->p = p;
        memmove(w, w + 1, (x->n - b - 2) * sizeof(Comp));
        x->n--;
    }
}
static Mix mix_sum(Mix a, Mix b, int K)
{
    if (a.n == 0) return mix_copy(b);
    if (b.n == 0) return mix_copy(a);
    Mix x = mix_new(a.n * b.n);
    for (int i = 0; i < a.n; i++)
        for (int j = 0; j < b.n; j++) {
            Comp *c = &x.c[i * b.n + j];
            c->m = a.c[i].m + b.c[j].m;
            c->v = a.c[i].v + b.c[j].v;
            c->p = a.c[i].p * b.c[j].p;
        }
    mix_reduce(&x, K);
    return x;
}
static Mix mix_max(Mix a, Mix b, int K)
{
    if (a.n == 0) return mix_copy(b);
    if (b.n == 0) return mix_copy(a);
    Mix x = mix_new(a.n * b.n);
    for (int i = 0; i < a.n; i++)
        for (int j = 0; j < b.n; j++) {
            Comp *c = &x.c[i * b.n + j];
            clark(a.c[i].m, a.c[i].v, b.c[j].m, b.c[j].v, &c->m, &c->v);
            c->p = a.c[i].p * b.c[j].p;
        }
    mix_reduce(&x, K);
    return x;
}
static void mix_moments(Mix x, double *E, double *V)
{
    double e = 0, e2 = 0;
    for (int i = 0; i < x.n; i++) {
        e += x.c[i].p * x.c[i].m;
        e2 += x.c[i].p * (x.c[i].v + x.c[i].m * x.c[i].m);
    }
    *E = e;
    *V = e2 - e * e > 0 ? e2 - e * e : 0;
}
/* P = 1 for one component per processing time, as the normal approximation uses */
static double *ones(int n)
{
    double *p = malloc((n > 0 ? n : 1) * sizeof(double));
    for (int i = 0; i < n; i++) p[i] = 1;
    return p;
}

/* ---------------------------------------------------------------- fitting */
static double dist_pdf(int d, double a, double b, double x)
{
    switch (d) {
    case 1: return pdf((x - a) / b) / b;
    case 2: return x > 0 ? pdf((log(x) - a) / b) / (b * x) : 0;
    case 3: return x >= a && x <= b ? 1 / (b - a) : 0;
    case 4: return x >= 0 ? exp(-x / a) / a : 0;
    case 5: return x >= 0 ? x / (a * a) * exp(-x * x / (2 * a * a)) : 0;
    case 6: return x > 0 ? b / a * pow(x / a, b - 1) * exp(-pow(x / a, b)) : 0;
    case 7: return x > 0 && x < 1 ? exp((a - 1) * log(x) + (b - 1) * log(1 - x) + lgamma(a + b) - lgamma(a) - lgamma(b)) : 0;
    case 8: return x > 0 ? exp((a - 1) * log(x) - x / b - lgamma(a) - a * log(b)) : 0;
    }
    return 0;
}
/* exact mean and variance; the support's lower and upper end in lo, hi */
static void dist_moments(int d, double a, double b, double *m, double *v, double *lo, double *hi)
{
    double g1, g2;
    *lo = -INFINITY;
    *hi = INFINITY;
    switch (d) {
    case 1: *m = a; *v = b * b; break;
    case 2: *m = exp(a + b * b / 2); *v = (exp(b * b) - 1) * exp(2 * a + b * b); *lo = 0; break;
    case 3: *m = (a + b) / 2; *v = (b - a) * (b - a) / 12; *lo = a; *hi = b; break;
    case 4: *m = a; *v = a * a; *lo = 0; break;
    case 5: *m = a * sqrt(M_PI / 2); *v = (4 - M_PI) / 2 * a * a; *lo = 0; break;
    case 6:
        g1 = tgamma(1 + 1 / b);
        g2 = tgamma(1 + 2 / b);
        *m = a * g1; *v = a * a * (g2 - g1 * g1); *lo = 0; break;
    case 7: *m = a / (a + b); *v = a * b / ((a + b) * (a + b) * (a + b + 1)); *lo = 0; *hi = 1; break;
    case 8: *m = a * b; *v = a * b * b; *lo = 0; break;
    default: *m = 0; *v = 0;
    }
}
/* Cut atoms (x ascending, mass w, inner variance s) into g slices of equal probability. */
static void slice(const double *x, const double *w, const double *s, int n, int g,
                  double *Mu, double *Sigma2, double *P)
{
    double total = 0;
    for (int i = 0; i < n; i++) total += w[i];
    int k = 0;
    double s0 = 0, s1 = 0, s2 = 0, room = total / g;
    for (int i = 0; i < n; i++) {
        double left = w[i];
        while (left > 0) {
            double take = (k == g - 1 || left < room) ? left : room;
            s0 += take;
            s1 += take * x[i];
            s2 += take * (x[i] * x[i] + s[i]);
            left -= take;
            room -= take;
            if (room <= 1e-15 * total && k < g - 1) {
                Mu[k] = s0 > 0 ? s1 / s0 : x[i];
                Sigma2[k] = s0 > 0 ? fmax(s2 / s0 - Mu[k] * Mu[k], 0) : 0;
                P[k] = s0 / total;
                k++;
                s0 = s1 = s2 = 0;
                room = total / g;
            }
        }
    }
    for (; k < g; k++) {
        Mu[k] = s0 > 0 ? s1 / s0 : x[n - 1];
        Sigma2[k] = s0 > 0 ? fmax(s2 / s0 - Mu[k] * Mu[k], 0) : 0;
        P[k] = s0 / total;
        s0 = s1 = s2 = 0;
    }
}

int call_getMixture2(double *Mu, double *Sigma2, double *P, int dist, double Arg1, double p5, int g)
{
    double m, v, lo, hi;
    dist_moments(dist, Arg1, p5, &m, &v, &lo, &hi);
    if (g <= 1 || v <= 0) {
        for (int k = 0; k < (g > 1 ? g : 1); k++) {
            Mu[k] = m;
            Sigma2[k] = g > 1 ? 0 : v;
            P[k] = g > 1 ? 1.0 / g : 1;
        }
        return 0;
    }
    /* a fine grid of the density, sliced, then moved and scaled to the exact mean and
       variance */
    double sd = sqrt(v);
    lo = fmax(lo, m - 12 * sd);
    hi = fmin(hi, m + 12 * sd);
    double h = (hi - lo) / GRID;
    double *x = malloc(GRID * sizeof(double)), *w = malloc(GRID * sizeof(double)),
           *s = malloc(GRID * sizeof(double));
    for (int i = 0; i < GRID; i++) {
        x[i] = lo + (i + 0.5) * h;
        w[i] = dist_pdf(dist, Arg1, p5, x[i]) * h;
        s[i] = h * h / 12;
    }
    slice(x, w, s, GRID, g, Mu, Sigma2, P);
    free(x); free(w); free(s);
    Mix fit = { g, malloc(g * sizeof(Comp)) };
    for (int k = 0; k < g; k++) fit.c[k] = (Comp){ Mu[k], Sigma2[k], P[k] };
    double fm, fv;
    mix_moments(fit, &fm, &fv);
    free(fit.c);
    double c = fv > 0 ? sqrt(v / fv) : 1;
    for (int k = 0; k < g; k++) {
        Mu[k] = m + (Mu[k] - fm) * c;
        Sigma2[k] *= c * c;
    }
    return 0;
}

int call_getMixtureEmpirical(double *Mu, double *Sigma2, double *P, int g, int len, double *vals, double *probs)
{
    double *w = malloc(len * sizeof(double)), *s = calloc(len, sizeof(double));
    for (int i = 0; i < len; i++) w[i] = probs[i] - (i > 0 ? probs[i - 1] : 0);
    slice(vals, w, s, len, g > 0 ? g : 1, Mu, Sigma2, P);
    free(w); free(s);
    return 0;
}
