/* Stands in for the NF-e library ACBrNFe32 (certificate store and the government NF-e servers):
   keeps its configuration in an INI file, holds no certificate, answers every request to a
   government server as an unreachable server and DF-e distribution as an empty one.
   Build: cc -shared -fPIC -o libACBrNFe32.so ACBrNFe32.c */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <stdint.h>

#define MAXCHAVES 256
static char secoes[MAXCHAVES][64], chaves[MAXCHAVES][64], *valores[MAXCHAVES];
static int nchaves = 0;
static char arquivo[1024] = "";
static char *ultimo = NULL;
static int eventos = 0;

static const char *SEM_SERVIDOR = "Servidor da SEFAZ inacessivel: nenhum servidor de NF-e configurado nesta maquina.";

/* The program names files Windows-style (folder\file): the folder separator becomes '/'. */
static void caminho(char *destino, size_t tamanho, const char *nome) {
    snprintf(destino, tamanho, "%s", nome ? nome : "");
    for (char *p = destino; *p; p++) if (*p == '\\') *p = '/';
}

static void guardar(const char *texto) {
    free(ultimo);
    ultimo = strdup(texto);
}

/* Copies the reply into the caller's buffer; *tamanho gets the reply's full length. */
static intptr_t responder(const char *texto, char *buffer, int *tamanho) {
    int n = (int)strlen(texto);
    guardar(texto);
    if (buffer && tamanho && *tamanho > 0) {
        int c = n < *tamanho - 1 ? n : *tamanho - 1;
        memcpy(buffer, texto, c);
        buffer[c] = 0;
    }
    if (tamanho) *tamanho = n;
    return 0;
}

static intptr_t recusar(void) {
    guardar(SEM_SERVIDOR);
    return -10;
}

static void gravar(const char *secao, const char *chave, const char *valor) {
    int i;
    for (i = 0; i < nchaves; i++)
        if (!strcasecmp(secoes[i], secao) && !strcasecmp(chaves[i], chave)) break;
    if (i == nchaves) {
        if (nchaves == MAXCHAVES) return;
        snprintf(secoes[i], 64, "%s", secao);
        snprintf(chaves[i], 64, "%s", chave);
        valores[i] = NULL;
        nchaves++;
    }
    free(valores[i]);
    valores[i] = strdup(valor);
}

static void ler_arquivo(const char *nome) {
    char linha[65536], secao[64] = "";
    FILE *f = fopen(nome, "r");
    if (!f) return;
    while (fgets(linha, sizeof linha, f)) {
        linha[strcspn(linha, "\r\n")] = 0;
        char *igual = strchr(linha, '=');
        if (linha[0] == '[') {
            char *fim = strchr(linha, ']');
            if (fim) { *fim = 0; snprintf(secao, 64, "%s", linha + 1); }
        } else if (igual) {
            *igual = 0;
            gravar(secao, linha, igual + 1);
        }
    }
    fclose(f);
}

intptr_t NFE_Inicializar(const char *eArqConfig, const char *eChaveCrypt) {
    nchaves = 0;
    caminho(arquivo, sizeof arquivo, eArqConfig);
    if (arquivo[0]) ler_arquivo(arquivo);
    guardar("");
    return 0;
}

intptr_t NFE_Finalizar(void) {
    for (int i = 0; i < nchaves; i++) free(valores[i]);
    nchaves = 0;
    eventos = 0;
    return 0;
}

intptr_t NFE_ConfigGravarValor(const char *eSessao, const char *eChave, const char *sValor) {
    gravar(eSessao, eChave, sValor ? sValor : "");
    return 0;
}

intptr_t NFE_ConfigGravar(const char *eArqConfig) {
    char nome[1024];
    caminho(nome, sizeof nome, eArqConfig && eArqConfig[0] ? eArqConfig : arquivo);
    FILE *f = fopen(nome, "w");
    if (!f) { guardar("Nao foi possivel gravar o arquivo de configuracao."); return -5; }
    for (int s = 0; s < nchaves; s++) {
        int primeira = 1;
        for (int j = 0; j < s; j++) if (!strcasecmp(secoes[j], secoes[s])) primeira = 0;
        if (!primeira) continue;
        fprintf(f, "[%s]\n", secoes[s]);
        for (int i = s; i < nchaves; i++)
            if (!strcasecmp(secoes[i], secoes[s])) fprintf(f, "%s=%s\n", chaves[i], valores[i]);
        fprintf(f, "\n");
    }
    fclose(f);
    return 0;
}

intptr_t NFE_UltimoRetorno(char *buffer, int *bufferLen) {
    char *texto = strdup(ultimo ? ultimo : "");
    responder(texto, buffer, bufferLen);
    free(texto);
    return 0;
}

/* No certificate is installed: an empty list. */
intptr_t NFE_ObterCertificados(char *sResposta, int *esTamanho) {
    return responder("", sResposta, esTamanho);
}

intptr_t NFE_LimparListaEventos(void) { eventos = 0; return 0; }

intptr_t NFE_CarregarEventoINI(const char *eArquivoOuINI) { eventos++; return 0; }

intptr_t NFE_EnviarEvento(int ALote, char *sResposta, int *esTamanho) { return recusar(); }

intptr_t NFE_Cancelar(const char *eChave, const char *AJustificativa, const char *eCNPJ, int ALote, char *sResposta, int *esTamanho) {
    return recusar();
}

intptr_t NFE_Inutilizar(const char *ACNPJ, const char *AJustificativa, int Ano, int Modelo, int Serie, int NumeroInicial, int NumeroFinal, char *sResposta, int *esTamanho) {
    return recusar();
}

intptr_t NFE_ImprimirInutilizacao(const char *eArquivoXml) {
    guardar("Nenhuma impressora de DANFE nesta maquina.");
    return -1;
}

intptr_t NFE_ImprimirEvento(const char *eArquivoXmlNFe, const char *eArquivoXmlEvento) {
    guardar("Nenhuma impressora de DANFE nesta maquina.");
    return -1;
}

/* An empty server: no document after the NSU asked for. */
intptr_t NFE_DistribuicaoDFePorUltNSU(int AcUFAutor, const char *eCNPJCPF, const char *eUltNSU, char *sResposta, int *esTamanho) {
    char texto[512];
    snprintf(texto, sizeof texto, "[DistribuicaoDFe]\nCStat=137\nXMotivo=Nenhum documento localizado\nultNSU=%s\nmaxNSU=%s\n", eUltNSU, eUltNSU);
    return responder(texto, sResposta, esTamanho);
}
